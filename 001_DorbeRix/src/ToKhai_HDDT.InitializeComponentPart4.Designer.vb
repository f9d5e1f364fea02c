Partial Class ToKhai_HDDT
    Inherits DevExpress.XtraReports.UI.XtraReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ToKhai_HDDT))
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.StylePriority.UseForeColor = False
        Me.XrLabel25.StylePriority.UseTextAlignment = False
        Me.XrLabel25.Text = "Chúng tôi cam kết hoàn toàn chịu trách nhiệm trước pháp luật về tính chính xác, " &
    "trung thực của nội dung nêu trên và thực hiện theo đúng quy định của pháp luật."
        Me.XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'DetailReport
        '
        Me.DetailReport.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail_1, Me.Detail_CKS, Me.Detail_TCGP, Me.Detail_TCTN})
        Me.DetailReport.Level = 0
        Me.DetailReport.Name = "DetailReport"
        '
        'Detail_1
        '
        Me.Detail_1.HeightF = 0.0!
        Me.Detail_1.Name = "Detail_1"
        '
        'Detail_CKS
        '
        Me.Detail_CKS.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail2, Me.GroupHeader3})
        Me.Detail_CKS.DataMember = "DS_CKS"
        Me.Detail_CKS.Level = 0
        Me.Detail_CKS.Name = "Detail_CKS"
        '
        'Detail2
        '
        Me.Detail2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.Detail2.HeightF = 26.25001!
        Me.Detail2.Name = "Detail2"
        '
        'XrTable2
        '
        Me.XrTable2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0002613068!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow26})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(757.9998!, 26.25001!)
        Me.XrTable2.StylePriority.UseBorderDashStyle = False
        Me.XrTable2.StylePriority.UsePadding = False
        '
        'XrTableRow26
        '
        Me.XrTableRow26.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow26.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell45, Me.XrTableCell46, Me.XrTableCell47, Me.XrTableCell48, Me.XrTableCell49, Me.XrTableCell50})
        Me.XrTableRow26.Name = "XrTableRow26"
        Me.XrTableRow26.StylePriority.UseBorders = False
        Me.XrTableRow26.Weight = 0.58333343929711929R
        '
        'XrTableCell45
        '
        Me.XrTableCell45.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DS_CKS.STT")})
        Me.XrTableCell45.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XrTableCell45.Name = "XrTableCell45"
        Me.XrTableCell45.StylePriority.UseFont = False
        Me.XrTableCell45.StylePriority.UseTextAlignment = False
        Me.XrTableCell45.Text = "XrTableCell45"
        Me.XrTableCell45.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell45.Weight = 0.14268109590179423R
        '
        'XrTableCell46
        '
        Me.XrTableCell46.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DS_CKS.TEN_CQ")})
        Me.XrTableCell46.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XrTableCell46.Name = "XrTableCell46"
        Me.XrTableCell46.StylePriority.UseFont = False
        Me.XrTableCell46.Text = "XrTableCell46"
        Me.XrTableCell46.Weight = 1.0945970164913328R
        '
        'XrTableCell47
        '
        Me.XrTableCell47.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DS_CKS.SO_SERI")})
        Me.XrTableCell47.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XrTableCell47.Name = "XrTableCell47"
        Me.XrTableCell47.StylePriority.UseFont = False
        Me.XrTableCell47.Text = "XrTableCell47"
        Me.XrTableCell47.Weight = 0.4766212245861586R
        '
        'XrTableCell48
        '
        Me.XrTableCell48.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DS_CKS.TU_NGAY")})
        Me.XrTableCell48.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XrTableCell48.Name = "XrTableCell48"
        Me.XrTableCell48.StylePriority.UseFont = False
        Me.XrTableCell48.Text = "XrTableCell48"
        Me.XrTableCell48.Weight = 0.3845097305603182R
        '
        'XrTableCell49
        '
        Me.XrTableCell49.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DS_CKS.DEN_NGAY")})
        Me.XrTableCell49.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XrTableCell49.Name = "XrTableCell49"
        Me.XrTableCell49.StylePriority.UseFont = False
        Me.XrTableCell49.Text = "XrTableCell49"
        Me.XrTableCell49.Weight = 0.37157781311948584R
        '
        'XrTableCell50
        '
        Me.XrTableCell50.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DS_CKS.HINH_THUC")})
        Me.XrTableCell50.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XrTableCell50.Name = "XrTableCell50"
        Me.XrTableCell50.StylePriority.UseFont = False
        Me.XrTableCell50.Text = "XrTableCell50"
        Me.XrTableCell50.Weight = 0.53001311934091028R
        '
        'GroupHeader3
        '
        Me.GroupHeader3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable7})
        Me.GroupHeader3.HeightF = 90.41668!
        Me.GroupHeader3.Name = "GroupHeader3"
        '
        'XrTable7
        '
        Me.XrTable7.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrTable7.LocationFloat = New DevExpress.Utils.PointFloat(0.0002613068!, 0.0!)
        Me.XrTable7.Name = "XrTable7"
        Me.XrTable7.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow31, Me.XrTableRow32})
        Me.XrTable7.SizeF = New System.Drawing.SizeF(757.9998!, 90.41668!)
        Me.XrTable7.StylePriority.UseBorderDashStyle = False
        '
        'XrTableRow31
        '
        Me.XrTableRow31.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow31.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell65})
        Me.XrTableRow31.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow31.Name = "XrTableRow31"
        Me.XrTableRow31.StylePriority.UseBorders = False
        Me.XrTableRow31.StylePriority.UseFont = False
        Me.XrTableRow31.StylePriority.UseTextAlignment = False
        Me.XrTableRow31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow31.Weight = 0.67592603659921359R
        '
        'XrTableCell65
        '
        Me.XrTableCell65.Name = "XrTableCell65"
        Me.XrTableCell65.Text = " 5. Tổ chức cung cấp dịch vụ"
        Me.XrTableCell65.Weight = 3.0R
        '
        'XrTableRow32
        '
        Me.XrTableRow32.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow32.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell66, Me.XrTableCell67, Me.XrTableCell68, Me.XrTableCell70, Me.XrTableCell71, Me.XrTableCell72})
        Me.XrTableRow32.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow32.Name = "XrTableRow32"
        Me.XrTableRow32.StylePriority.UseBorders = False
        Me.XrTableRow32.StylePriority.UseFont = False
        Me.XrTableRow32.StylePriority.UseTextAlignment = False
        Me.XrTableRow32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow32.Weight = 1.3333329942492185R
        '
        'XrTableCell66
        '
        Me.XrTableCell66.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell66.Name = "XrTableCell66"
        Me.XrTableCell66.StylePriority.UseFont = False
        Me.XrTableCell66.Text = "STT"
        Me.XrTableCell66.Weight = 0.14268109590179423R
        '
        'XrTableCell67
        '
        Me.XrTableCell67.Multiline = True
        Me.XrTableCell67.Name = "XrTableCell67"
        Me.XrTableCell67.Text = "Tên tổ chức cơ quan chứng thực/cấp/công nhận chữ ký số, chữ ký điện tử" & Global.Microsoft.VisualBasic.ChrW(13)
        Me.XrTableCell67.Weight = 1.0945970164913328R
        '
        'XrTableCell68
        '
        Me.XrTableCell68.Multiline = True
        Me.XrTableCell68.Name = "XrTableCell68"
        Me.XrTableCell68.Text = "Số sê-ri" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "chứng thư"
        Me.XrTableCell68.Weight = 0.4766212245861586R
        '
        'XrTableCell70
        '
        Me.XrTableCell70.Name = "XrTableCell70"
        Me.XrTableCell70.Text = "Ngày bắt đầu"
        Me.XrTableCell70.Weight = 0.3845097305603182R
        '
        'XrTableCell71
        '
        Me.XrTableCell71.Name = "XrTableCell71"
        Me.XrTableCell71.Text = "Ngày hết hạn"
        Me.XrTableCell71.Weight = 0.37157781311948584R
        '
        'XrTableCell72
        '
        Me.XrTableCell72.Multiline = True
        Me.XrTableCell72.Name = "XrTableCell72"
        Me.XrTableCell72.Text = "Hình thức đăng ký (Thêm mới, gia hạn, ngừng sử dụng)" & Global.Microsoft.VisualBasic.ChrW(13)
        Me.XrTableCell72.Weight = 0.53001311934091028R
        '
        'Detail_TCGP
        '
        Me.Detail_TCGP.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail1, Me.GroupHeader4})
        Me.Detail_TCGP.DataMember = "DS_TCGP"
        Me.Detail_TCGP.Level = 1
        Me.Detail_TCGP.Name = "Detail_TCGP"
        '
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.Detail1.HeightF = 26.25001!
        Me.Detail1.Name = "Detail1"
        '
        'XrTable3
        '
        Me.XrTable3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(0.0002613068!, 0.0!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow27})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(757.9998!, 26.25001!)
        Me.XrTable3.StylePriority.UseBorderDashStyle = False
        Me.XrTable3.StylePriority.UsePadding = False
        '
        'XrTableRow27
        '
        Me.XrTableRow27.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow27.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell51, Me.XrTableCell52, Me.XrTableCell53, Me.XrTableCell55, Me.XrTableCell56, Me.XrTableCell57})
        Me.XrTableRow27.Name = "XrTableRow27"
        Me.XrTableRow27.StylePriority.UseBorders = False
        Me.XrTableRow27.Weight = 0.58333343929711929R
        '
        'XrTableCell51
        '
        Me.XrTableCell51.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DS_TCGP.STT")})
        Me.XrTableCell51.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XrTableCell51.Name = "XrTableCell51"
        Me.XrTableCell51.StylePriority.UseFont = False
        Me.XrTableCell51.StylePriority.UseTextAlignment = False
        Me.XrTableCell51.Text = "XrTableCell51"
        Me.XrTableCell51.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell51.Weight = 0.14268109590179423R
        '
        'XrTableCell52
        '
        Me.XrTableCell52.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DS_TCGP.TTCGP")})
        Me.XrTableCell52.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XrTableCell52.Name = "XrTableCell52"
        Me.XrTableCell52.StylePriority.UseFont = False
        Me.XrTableCell52.Text = "XrTableCell52"
        Me.XrTableCell52.Weight = 1.0945970164913328R
        '
        'XrTableCell53
        '
        Me.XrTableCell53.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DS_TCGP.MSTTCGP")})
        Me.XrTableCell53.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XrTableCell53.Name = "XrTableCell53"
        Me.XrTableCell53.StylePriority.UseFont = False
        Me.XrTableCell53.Text = "XrTableCell53"
        Me.XrTableCell53.Weight = 0.4766212245861586R
        '
        'XrTableCell55
        '
        Me.XrTableCell55.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DS_TCGP.TNgay")})
        Me.XrTableCell55.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XrTableCell55.Name = "XrTableCell55"
        Me.XrTableCell55.StylePriority.UseFont = False
        Me.XrTableCell55.Text = "XrTableCell55"
        Me.XrTableCell55.Weight = 0.3845097305603182R
        '
        'XrTableCell56
        '
        Me.XrTableCell56.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DS_TCGP.DNgay")})
        Me.XrTableCell56.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XrTableCell56.Name = "XrTableCell56"
        Me.XrTableCell56.StylePriority.UseFont = False
        Me.XrTableCell56.Text = "XrTableCell56"
        Me.XrTableCell56.Weight = 0.37157781311948584R
        '
        'XrTableCell57
        '
        Me.XrTableCell57.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DS_TCGP.GChu")})
        Me.XrTableCell57.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XrTableCell57.Name = "XrTableCell57"
        Me.XrTableCell57.StylePriority.UseFont = False
        Me.XrTableCell57.Text = "XrTableCell57"
        Me.XrTableCell57.Weight = 0.53001311934091028R
        '
        'GroupHeader4
        '
        Me.GroupHeader4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable4})
        Me.GroupHeader4.HeightF = 69.16669!
        Me.GroupHeader4.Name = "GroupHeader4"
        '
        'XrTable4
        '
        Me.XrTable4.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrTable4.LocationFloat = New DevExpress.Utils.PointFloat(0.0002613068!, 0.0!)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow29, Me.XrTableRow28})
        Me.XrTable4.SizeF = New System.Drawing.SizeF(757.9998!, 69.16669!)
        Me.XrTable4.StylePriority.UseBorderDashStyle = False
        '
        'XrTableRow29
        '
        Me.XrTableRow29.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow29.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell69})
        Me.XrTableRow29.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow29.Name = "XrTableRow29"
        Me.XrTableRow29.StylePriority.UseBorders = False
        Me.XrTableRow29.StylePriority.UseFont = False
        Me.XrTableRow29.StylePriority.UseTextAlignment = False
        Me.XrTableRow29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow29.Weight = 0.67592603659921359R
        '
        'XrTableCell69
        '
        Me.XrTableCell69.Name = "XrTableCell69"
        Me.XrTableCell69.Text = " 6. Tổ chức cung cấp dịch vụ"
        Me.XrTableCell69.Weight = 3.0R
        '
        'XrTableRow28
        '
        Me.XrTableRow28.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow28.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell58, Me.XrTableCell59, Me.XrTableCell60, Me.XrTableCell61, Me.XrTableCell62, Me.XrTableCell63})
        Me.XrTableRow28.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow28.Name = "XrTableRow28"
        Me.XrTableRow28.StylePriority.UseBorders = False
        Me.XrTableRow28.StylePriority.UseFont = False
        Me.XrTableRow28.StylePriority.UseTextAlignment = False
        Me.XrTableRow28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow28.Weight = 0.86111106166134442R
        '
        'XrTableCell58
        '
        Me.XrTableCell58.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell58.Name = "XrTableCell58"
        Me.XrTableCell58.StylePriority.UseFont = False
        Me.XrTableCell58.Text = "STT"
        Me.XrTableCell58.Weight = 0.14268109590179423R
        '
        'XrTableCell59
        '
        Me.XrTableCell59.Multiline = True
        Me.XrTableCell59.Name = "XrTableCell59"
        Me.XrTableCell59.Text = "Tên tổ chức cung cấp dịch vụ"
        Me.XrTableCell59.Weight = 1.0945970164913328R
        '
        'XrTableCell60
        '
        Me.XrTableCell60.Multiline = True
        Me.XrTableCell60.Name = "XrTableCell60"
        Me.XrTableCell60.Text = "Mã số thuế"
        Me.XrTableCell60.Weight = 0.4766212245861586R
        '
        'XrTableCell61
        '
        Me.XrTableCell61.Name = "XrTableCell61"
        Me.XrTableCell61.Text = "Ngày bắt đầu"
        Me.XrTableCell61.Weight = 0.3845097305603182R
        '
        'XrTableCell62
        '
        Me.XrTableCell62.Name = "XrTableCell62"
        Me.XrTableCell62.Text = "Ngày hết hạn"
        Me.XrTableCell62.Weight = 0.37157781311948584R
        '
        'XrTableCell63
        '
        Me.XrTableCell63.Multiline = True
        Me.XrTableCell63.Name = "XrTableCell63"
        Me.XrTableCell63.Text = "Ghi chú"
        Me.XrTableCell63.Weight = 0.53001311934091028R
        '
        'Detail_TCTN
        '
        Me.Detail_TCTN.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail3, Me.GroupHeader5})
        Me.Detail_TCTN.DataMember = "DS_TCTN"
        Me.Detail_TCTN.Level = 2
        Me.Detail_TCTN.Name = "Detail_TCTN"
        '
        'Detail3
        '
        Me.Detail3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable6})
        Me.Detail3.HeightF = 26.25001!
        Me.Detail3.Name = "Detail3"
        '
        'XrTable6
        '
        Me.XrTable6.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrTable6.LocationFloat = New DevExpress.Utils.PointFloat(0.0002613068!, 0.0!)
        Me.XrTable6.Name = "XrTable6"
        Me.XrTable6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        Me.XrTable6.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow30})
        Me.XrTable6.SizeF = New System.Drawing.SizeF(757.9998!, 26.25001!)
        Me.XrTable6.StylePriority.UseBorderDashStyle = False
        Me.XrTable6.StylePriority.UsePadding = False
        '
        'XrTableRow30
        '
        Me.XrTableRow30.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow30.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell40, Me.XrTableCell41, Me.XrTableCell42, Me.XrTableCell43, Me.XrTableCell44, Me.XrTableCell64})
        Me.XrTableRow30.Name = "XrTableRow30"
        Me.XrTableRow30.StylePriority.UseBorders = False
        Me.XrTableRow30.Weight = 0.58333343929711929R
        '
        'XrTableCell40
        '
        Me.XrTableCell40.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DS_TCTN.STT")})
        Me.XrTableCell40.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XrTableCell40.Name = "XrTableCell40"
        Me.XrTableCell40.StylePriority.UseFont = False
        Me.XrTableCell40.StylePriority.UseTextAlignment = False
        Me.XrTableCell40.Text = "XrTableCell40"
        Me.XrTableCell40.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell40.Weight = 0.14268109590179423R
        '
        'XrTableCell41
        '
        Me.XrTableCell41.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DS_TCTN.TTCTN")})
        Me.XrTableCell41.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XrTableCell41.Name = "XrTableCell41"
        Me.XrTableCell41.StylePriority.UseFont = False
        Me.XrTableCell41.Text = "XrTableCell41"
        Me.XrTableCell41.Weight = 1.0945970164913328R
        '
        'XrTableCell42
        '
        Me.XrTableCell42.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DS_TCTN.MSTTCTN")})
        Me.XrTableCell42.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XrTableCell42.Name = "XrTableCell42"
        Me.XrTableCell42.StylePriority.UseFont = False
        Me.XrTableCell42.Text = "XrTableCell42"
        Me.XrTableCell42.Weight = 0.4766212245861586R
        '
        'XrTableCell43
        '
        Me.XrTableCell43.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DS_TCTN.TNgay")})
        Me.XrTableCell43.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XrTableCell43.Name = "XrTableCell43"
        Me.XrTableCell43.StylePriority.UseFont = False
        Me.XrTableCell43.Text = "XrTableCell43"
        Me.XrTableCell43.Weight = 0.3845097305603182R
        '
        'XrTableCell44
        '
        Me.XrTableCell44.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DS_TCTN.DNgay")})
        Me.XrTableCell44.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XrTableCell44.Name = "XrTableCell44"
        Me.XrTableCell44.StylePriority.UseFont = False
        Me.XrTableCell44.Text = "XrTableCell44"
        Me.XrTableCell44.Weight = 0.37157781311948584R
        '
        'XrTableCell64
        '
        Me.XrTableCell64.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DS_TCTN.GChu")})
        Me.XrTableCell64.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XrTableCell64.Name = "XrTableCell64"
        Me.XrTableCell64.StylePriority.UseFont = False
        Me.XrTableCell64.Text = "XrTableCell64"
        Me.XrTableCell64.Weight = 0.53001311934091028R
        '
        'GroupHeader5
        '
        Me.GroupHeader5.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable5})
        Me.GroupHeader5.HeightF = 69.16669!
        Me.GroupHeader5.Name = "GroupHeader5"
        '
        'XrTable5
        '
        Me.XrTable5.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrTable5.LocationFloat = New DevExpress.Utils.PointFloat(0.0002613068!, 0.0!)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow24, Me.XrTableRow25})
        Me.XrTable5.SizeF = New System.Drawing.SizeF(757.9998!, 69.16669!)
        Me.XrTable5.StylePriority.UseBorderDashStyle = False
        '
        'XrTableRow24
        '
        Me.XrTableRow24.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow24.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell32})
        Me.XrTableRow24.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow24.Name = "XrTableRow24"
        Me.XrTableRow24.StylePriority.UseBorders = False
        Me.XrTableRow24.StylePriority.UseFont = False
        Me.XrTableRow24.StylePriority.UseTextAlignment = False
        Me.XrTableRow24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow24.Weight = 0.67592603659921359R
        '
        'XrTableCell32
        '
        Me.XrTableCell32.Name = "XrTableCell32"
        Me.XrTableCell32.Text = " 7. Thông tin đơn vị truyền nhận"
        Me.XrTableCell32.Weight = 3.0R
        '
        'XrTableRow25
        '
        Me.XrTableRow25.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow25.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell33, Me.XrTableCell34, Me.XrTableCell35, Me.XrTableCell36, Me.XrTableCell38, Me.XrTableCell39})
        Me.XrTableRow25.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow25.Name = "XrTableRow25"
        Me.XrTableRow25.StylePriority.UseBorders = False
        Me.XrTableRow25.StylePriority.UseFont = False
        Me.XrTableRow25.StylePriority.UseTextAlignment = False
        Me.XrTableRow25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow25.Weight = 0.86111106166134442R
        '
        'XrTableCell33
        '
        Me.XrTableCell33.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell33.Name = "XrTableCell33"
        Me.XrTableCell33.StylePriority.UseFont = False
        Me.XrTableCell33.Text = "STT"
        Me.XrTableCell33.Weight = 0.14268109590179423R
        '
        'XrTableCell34
        '
        Me.XrTableCell34.Multiline = True
        Me.XrTableCell34.Name = "XrTableCell34"
        Me.XrTableCell34.Text = "Tên tổ chức cung cấp truyền nhận"
        Me.XrTableCell34.Weight = 1.0945970164913328R
        '
        'XrTableCell35
        '
        Me.XrTableCell35.Multiline = True
        Me.XrTableCell35.Name = "XrTableCell35"
        Me.XrTableCell35.Text = "Mã số thuế"
        Me.XrTableCell35.Weight = 0.4766212245861586R
        '
        'XrTableCell36
        '
        Me.XrTableCell36.Name = "XrTableCell36"
        Me.XrTableCell36.Text = "Ngày bắt đầu"
        Me.XrTableCell36.Weight = 0.3845097305603182R
        '
        'XrTableCell38
        '
        Me.XrTableCell38.Name = "XrTableCell38"
        Me.XrTableCell38.Text = "Ngày hết hạn"
        Me.XrTableCell38.Weight = 0.37157781311948584R
        '
        'XrTableCell39
        '
        Me.XrTableCell39.Multiline = True
        Me.XrTableCell39.Name = "XrTableCell39"
        Me.XrTableCell39.Text = "Ghi chú"
        Me.XrTableCell39.Weight = 0.53001311934091028R
        '
        'GroupFooterBand1
        '
        Me.GroupFooterBand1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.GroupFooterBand1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.GroupFooterBand1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable8, Me.XrLabel29})
        Me.GroupFooterBand1.HeightF = 272.3983!
        Me.GroupFooterBand1.Level = 1
        Me.GroupFooterBand1.Name = "GroupFooterBand1"
        Me.GroupFooterBand1.StylePriority.UseBorderDashStyle = False
        Me.GroupFooterBand1.StylePriority.UseBorders = False
        '
        'XrTable8
        '
        Me.XrTable8.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable8.BorderWidth = 1
        Me.XrTable8.LocationFloat = New DevExpress.Utils.PointFloat(1.50023!, 94.89832!)
        Me.XrTable8.Name = "XrTable8"
        Me.XrTable8.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow22})
        Me.XrTable8.SizeF = New System.Drawing.SizeF(756.9998!, 137.0!)
        Me.XrTable8.StylePriority.UseBorders = False
        Me.XrTable8.StylePriority.UseBorderWidth = False
        '
        'XrTableRow22
        '
        Me.XrTableRow22.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell26})
        Me.XrTableRow22.Name = "XrTableRow22"
        Me.XrTableRow22.Weight = 3.4262819749163977R
        '
        'XrTableCell26
        '
        Me.XrTableCell26.BorderWidth = 0
        Me.XrTableCell26.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel30, Me.XrLabel31, Me.XrLabel32, Me.XrPictureBox1, Me.XrLabel33, Me.XrLabel34, Me.XrLabel35, Me.XrLabel36, Me.XrLabel37, Me.XrLabel38, Me.XrLabel39, Me.XrPictureBox2})
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.StylePriority.UseBorderWidth = False
        Me.XrTableCell26.Weight = 2.9999999999999996R
        '
        'XrLabel30
        '
        Me.XrLabel30.BorderWidth = 0
        Me.XrLabel30.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel30.ForeColor = System.Drawing.Color.Black
        Me.XrLabel30.LocationFloat = New DevExpress.Utils.PointFloat(401.3957!, 40.71341!)
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel30.SizeF = New System.Drawing.SizeF(353.6039!, 16.74995!)
        Me.XrLabel30.StylePriority.UseBorderWidth = False
        Me.XrLabel30.StylePriority.UseFont = False
        Me.XrLabel30.StylePriority.UseForeColor = False
        Me.XrLabel30.StylePriority.UseTextAlignment = False
        Me.XrLabel30.Text = "ĐẠI DIỆN HỢP PHÁP CỦA NGƯỜI NỘP THUẾ"
        Me.XrLabel30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrLabel30.WordWrap = False
        '
        'XrLabel31
        '
        Me.XrLabel31.BorderWidth = 0
        Me.XrLabel31.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel31.ForeColor = System.Drawing.Color.Black
        Me.XrLabel31.LocationFloat = New DevExpress.Utils.PointFloat(402.3957!, 4.213371!)
        Me.XrLabel31.Name = "XrLabel31"
        Me.XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel31.SizeF = New System.Drawing.SizeF(350.604!, 16.74995!)
        Me.XrLabel31.StylePriority.UseBorderWidth = False
        Me.XrLabel31.StylePriority.UseFont = False
        Me.XrLabel31.StylePriority.UseForeColor = False
        Me.XrLabel31.StylePriority.UseTextAlignment = False
        Me.XrLabel31.Text = "..... , ngày .... tháng ... năm ....."
        Me.XrLabel31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel32
        '
        Me.XrLabel32.BorderColor = System.Drawing.Color.Red
        Me.XrLabel32.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel32.BorderWidth = 0
        Me.XrLabel32.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel32.ForeColor = System.Drawing.Color.Red
        Me.XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(317.3777!, 102.9585!)
        Me.XrLabel32.Multiline = True
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel32.SizeF = New System.Drawing.SizeF(90.35721!, 24.0415!)
        Me.XrLabel32.StylePriority.UseBorderColor = False
        Me.XrLabel32.StylePriority.UseBorders = False
        Me.XrLabel32.StylePriority.UseBorderWidth = False
        Me.XrLabel32.StylePriority.UseFont = False
        Me.XrLabel32.StylePriority.UseForeColor = False
        Me.XrLabel32.StylePriority.UseTextAlignment = False
        Me.XrLabel32.Text = "Key_CKSo_TCT"
        Me.XrLabel32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel32.Visible = False
        '
        'XrPictureBox1
        '
        Me.XrPictureBox1.BorderWidth = 0
        Me.XrPictureBox1.Image = CType(resources.GetObject("XrPictureBox1.Image"), System.Drawing.Image)
        Me.XrPictureBox1.LocationFloat = New DevExpress.Utils.PointFloat(53.20917!, 68.88002!)
        Me.XrPictureBox1.Name = "XrPictureBox1"
        Me.XrPictureBox1.SizeF = New System.Drawing.SizeF(47.0!, 30.04156!)
        Me.XrPictureBox1.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        Me.XrPictureBox1.StylePriority.UseBorderWidth = False
        Me.XrPictureBox1.Visible = False
        '
        'XrLabel33
        '
        Me.XrLabel33.BorderWidth = 0
        Me.XrLabel33.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel33.ForeColor = System.Drawing.Color.Black
        Me.XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(46.05096!, 41.71335!)
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel33.SizeF = New System.Drawing.SizeF(176.8918!, 16.75002!)
        Me.XrLabel33.StylePriority.UseBorderWidth = False
        Me.XrLabel33.StylePriority.UseFont = False
        Me.XrLabel33.StylePriority.UseForeColor = False
        Me.XrLabel33.StylePriority.UseTextAlignment = False
        Me.XrLabel33.Text = "(Chữ ký điện tử, chữ ký số)"
        Me.XrLabel33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrLabel33.Visible = False
        '
        'XrLabel34
        '
        Me.XrLabel34.BorderColor = System.Drawing.Color.Red
        Me.XrLabel34.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel34.BorderWidth = 1
        Me.XrLabel34.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel34.ForeColor = System.Drawing.Color.Red
        Me.XrLabel34.LocationFloat = New DevExpress.Utils.PointFloat(48.49688!, 66.87997!)
        Me.XrLabel34.Multiline = True
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel34.SizeF = New System.Drawing.SizeF(193.8625!, 24.04156!)
        Me.XrLabel34.StylePriority.UseBorderColor = False
        Me.XrLabel34.StylePriority.UseBorders = False
        Me.XrLabel34.StylePriority.UseBorderWidth = False
        Me.XrLabel34.StylePriority.UseFont = False
        Me.XrLabel34.StylePriority.UseForeColor = False
        Me.XrLabel34.StylePriority.UseTextAlignment = False
        Me.XrLabel34.Text = "Ký bởi : CỤC THUẾ"
        Me.XrLabel34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel34.Visible = False
        '
        'XrLabel35
        '
        Me.XrLabel35.BorderWidth = 0
    End Sub
End Class
