Partial Public Class ToKhai_HDDT
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the report designer   
    'It can be modified using the report designer.    
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ToKhai_HDDT))
        Me.Chk_DangKy_Moi.StylePriority.UseBorders = False
        Me.Chk_DangKy_Moi.StylePriority.UseBorderWidth = False
        Me.Chk_DangKy_Moi.StylePriority.UseFont = False
        Me.Chk_DangKy_Moi.StylePriority.UseForeColor = False
        Me.Chk_DangKy_Moi.StylePriority.UseTextAlignment = False
        Me.Chk_DangKy_Moi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Chk_ThayDoi_HD.BorderColor = System.Drawing.Color.Gray
        Me.Chk_ThayDoi_HD.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Chk_ThayDoi_HD.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_ThayDoi_HD.ForeColor = System.Drawing.Color.Black
        Me.Chk_ThayDoi_HD.LocationFloat = New DevExpress.Utils.PointFloat(373.1361!, 144.125!)
        Me.Chk_ThayDoi_HD.Name = "Chk_ThayDoi_HD"
        Me.Chk_ThayDoi_HD.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Chk_ThayDoi_HD.SizeF = New System.Drawing.SizeF(20.0!, 20.0!)
        Me.Chk_ThayDoi_HD.StylePriority.UseBorderColor = False
        Me.Chk_ThayDoi_HD.StylePriority.UseBorders = False
        Me.Chk_ThayDoi_HD.StylePriority.UseBorderWidth = False
        Me.Chk_ThayDoi_HD.StylePriority.UseFont = False
        Me.Chk_ThayDoi_HD.StylePriority.UseForeColor = False
        Me.Chk_ThayDoi_HD.StylePriority.UseTextAlignment = False
        Me.Chk_ThayDoi_HD.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrLabel22.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel22.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel22.ForeColor = System.Drawing.Color.Black
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(395.8153!, 144.125!)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(136.5538!, 20.0!)
        Me.XrLabel22.StylePriority.UseBorders = False
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.StylePriority.UseForeColor = False
        Me.XrLabel22.StylePriority.UseTextAlignment = False
        Me.XrLabel22.Text = "Thay đổi thông tin"
        Me.XrLabel22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel22.WordWrap = False
        '
        'XrTable1
        '
        Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0002590418!, 177.125!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 2, 0, 0, 100.0!)
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow10, Me.XrTableRow1, Me.XrTableRow2, Me.XrTableRow6, Me.XrTableRow11, Me.XrTableRow5, Me.XrTableRow3, Me.XrTableRow7, Me.XrTableRow8, Me.XrTableRow9, Me.XrTableRow4, Me.XrTableRow12, Me.XrTableRow13, Me.XrTableRow15, Me.XrTableRow16, Me.XrTableRow14, Me.XrTableRow19, Me.XrTableRow17, Me.XrTableRow18, Me.XrTableRow20, Me.XrTableRow21})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(757.9998!, 948.4584!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UsePadding = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell16, Me.Txt_CQThue})
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Weight = 0.884115799618725R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.StylePriority.UseFont = False
        Me.XrTableCell16.Text = " Cơ quan thuế quản lý"
        Me.XrTableCell16.Weight = 0.8827390352642973R
        '
        'Txt_CQThue
        '
        Me.Txt_CQThue.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_CQThue.Name = "Txt_CQThue"
        Me.Txt_CQThue.StylePriority.UseFont = False
        Me.Txt_CQThue.Weight = 2.1133073702716154R
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.Txt_Ten_CTY})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 0.884115799618725R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Text = " Tên người nộp thuế"
        Me.XrTableCell1.Weight = 0.8827390352642973R
        '
        'Txt_Ten_CTY
        '
        Me.Txt_Ten_CTY.Name = "Txt_Ten_CTY"
        Me.Txt_Ten_CTY.Weight = 2.1133073702716154R
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell4, Me.Txt_MST_CTy})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 0.884115799618725R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Text = " Mã số thuế"
        Me.XrTableCell4.Weight = 0.8827390352642973R
        '
        'Txt_MST_CTy
        '
        Me.Txt_MST_CTy.Name = "Txt_MST_CTy"
        Me.Txt_MST_CTy.Weight = 2.1133073702716154R
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell8, Me.Txt_DiaChi})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Weight = 0.8841158698819359R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Text = " Địa chỉ liên hệ của NNT"
        Me.XrTableCell8.Weight = 0.8827390352642973R
        '
        'Txt_DiaChi
        '
        Me.Txt_DiaChi.Name = "Txt_DiaChi"
        Me.Txt_DiaChi.Weight = 2.1133073702716154R
        '
        'XrTableRow11
        '
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell17, Me.Txt_Email})
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.Weight = 0.8841158698819359R
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Text = " Thư điện tử của NNT"
        Me.XrTableCell17.Weight = 0.8827390352642973R
        '
        'Txt_Email
        '
        Me.Txt_Email.Name = "Txt_Email"
        Me.Txt_Email.Weight = 2.1133073702716154R
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell9})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Weight = 0.884115869881936R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Italic)
        Me.XrTableCell9.Multiline = True
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.StylePriority.UseFont = False
        Me.XrTableCell9.Text = " Đại diện theo pháp luật/ Hộ, cá nhân kinh doanh"
        Me.XrTableCell9.Weight = 2.996046405535913R
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell2, Me.Txt_Ten_DaiDienPL, Me.XrTableCell10, Me.Txt_Tel_DaiDienPL})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 0.8841158620984909R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Multiline = True
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Text = " Người liên hệ"
        Me.XrTableCell2.Weight = 0.8827390352642973R
        '
        'Txt_Ten_DaiDienPL
        '
        Me.Txt_Ten_DaiDienPL.Name = "Txt_Ten_DaiDienPL"
        Me.Txt_Ten_DaiDienPL.Weight = 0.7077573489129291R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Text = " Điện thoại liên hệ"
        Me.XrTableCell10.Weight = 0.5051463752253926R
        '
        'Txt_Tel_DaiDienPL
        '
        Me.Txt_Tel_DaiDienPL.Multiline = True
        Me.Txt_Tel_DaiDienPL.Name = "Txt_Tel_DaiDienPL"
        Me.Txt_Tel_DaiDienPL.Weight = 0.9004036461332938R
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell3, Me.Txt_So_CCCD, Me.XrTableCell11, Me.Txt_NgaySinh})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Weight = 0.9577918936593335R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Multiline = True
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Text = " Số CCCD/định danh/Hộ chiếu (*)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrTableCell3.Weight = 0.8827390352642973R
        '
        'Txt_So_CCCD
        '
        Me.Txt_So_CCCD.Name = "Txt_So_CCCD"
        Me.Txt_So_CCCD.Weight = 0.7077573489129291R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Text = " Ngày sinh"
        Me.XrTableCell11.Weight = 0.5051463752253926R
        '
        'Txt_NgaySinh
        '
        Me.Txt_NgaySinh.Name = "Txt_NgaySinh"
        Me.Txt_NgaySinh.Weight = 0.9004036461332938R
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell7, Me.Txt_GioiTinh, Me.XrTableCell19, Me.XrTableCell18})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Weight = 0.9577919551441589R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Text = " Giới tính "
        Me.XrTableCell7.Weight = 0.8827390352642973R
        '
        'Txt_GioiTinh
        '
        Me.Txt_GioiTinh.Name = "Txt_GioiTinh"
        Me.Txt_GioiTinh.Weight = 0.707757560002892R
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.Weight = 0.5051468727945911R
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Weight = 0.9004029374741322R
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell12})
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Weight = 2.210289150943118R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Multiline = True
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Text = resources.GetString("XrTableCell12.Text")
        Me.XrTableCell12.Weight = 2.996046405535913R
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell5})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 0.9209535562317352R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell5.Multiline = True
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.StylePriority.UseFont = False
        Me.XrTableCell5.Text = " 1. Hình thức hóa đơn :"
        Me.XrTableCell5.Weight = 2.9960464055359126R
        '
        'XrTableRow12
        '
        Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell6})
        Me.XrTableRow12.Name = "XrTableRow12"
        Me.XrTableRow12.Weight = 2.578669819492211R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Chk_HD_KhongMa, Me.XrLabel13, Me.Chk_HD_MTT, Me.XrLabel2, Me.XrLabel45, Me.Chk_HD_CoMa})
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Weight = 2.9960464055359126R
        '
        'Chk_HD_KhongMa
        '
        Me.Chk_HD_KhongMa.BorderColor = System.Drawing.Color.Gray
        Me.Chk_HD_KhongMa.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Chk_HD_KhongMa.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_HD_KhongMa.ForeColor = System.Drawing.Color.Black
        Me.Chk_HD_KhongMa.LocationFloat = New DevExpress.Utils.PointFloat(26.49687!, 48.04165!)
        Me.Chk_HD_KhongMa.Name = "Chk_HD_KhongMa"
        Me.Chk_HD_KhongMa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Chk_HD_KhongMa.SizeF = New System.Drawing.SizeF(20.0!, 20.0!)
        Me.Chk_HD_KhongMa.StylePriority.UseBorderColor = False
        Me.Chk_HD_KhongMa.StylePriority.UseBorders = False
        Me.Chk_HD_KhongMa.StylePriority.UseBorderWidth = False
        Me.Chk_HD_KhongMa.StylePriority.UseFont = False
        Me.Chk_HD_KhongMa.StylePriority.UseForeColor = False
        Me.Chk_HD_KhongMa.StylePriority.UseTextAlignment = False
        Me.Chk_HD_KhongMa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel13
        '
        Me.XrLabel13.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel13.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel13.ForeColor = System.Drawing.Color.Black
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(51.69667!, 48.04163!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(249.0538!, 20.0!)
        Me.XrLabel13.StylePriority.UseBorders = False
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UseForeColor = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        Me.XrLabel13.Text = "Hóa đơn không có mã của cơ quan thuế"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel13.WordWrap = False
        '
        'Chk_HD_MTT
        '
        Me.Chk_HD_MTT.BorderColor = System.Drawing.Color.Gray
        Me.Chk_HD_MTT.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Chk_HD_MTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_HD_MTT.ForeColor = System.Drawing.Color.Black
        Me.Chk_HD_MTT.LocationFloat = New DevExpress.Utils.PointFloat(26.49687!, 25.04165!)
        Me.Chk_HD_MTT.Name = "Chk_HD_MTT"
        Me.Chk_HD_MTT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Chk_HD_MTT.SizeF = New System.Drawing.SizeF(20.0!, 20.0!)
        Me.Chk_HD_MTT.StylePriority.UseBorderColor = False
        Me.Chk_HD_MTT.StylePriority.UseBorders = False
        Me.Chk_HD_MTT.StylePriority.UseBorderWidth = False
        Me.Chk_HD_MTT.StylePriority.UseFont = False
        Me.Chk_HD_MTT.StylePriority.UseForeColor = False
        Me.Chk_HD_MTT.StylePriority.UseTextAlignment = False
        Me.Chk_HD_MTT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel2
        '
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.ForeColor = System.Drawing.Color.Black
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(51.69667!, 25.04166!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(249.0538!, 20.0!)
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseForeColor = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "Hóa đơn khởi tạo từ Máy tính tiền"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel2.WordWrap = False
        '
        'XrLabel45
        '
        Me.XrLabel45.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel45.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel45.ForeColor = System.Drawing.Color.Black
        Me.XrLabel45.LocationFloat = New DevExpress.Utils.PointFloat(51.69667!, 3.000031!)
        Me.XrLabel45.Name = "XrLabel45"
        Me.XrLabel45.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel45.SizeF = New System.Drawing.SizeF(249.0538!, 20.0!)
        Me.XrLabel45.StylePriority.UseBorders = False
        Me.XrLabel45.StylePriority.UseFont = False
        Me.XrLabel45.StylePriority.UseForeColor = False
        Me.XrLabel45.StylePriority.UseTextAlignment = False
        Me.XrLabel45.Text = "Hóa đơn có mã của cơ quan thuế"
        Me.XrLabel45.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel45.WordWrap = False
        '
        'Chk_HD_CoMa
        '
        Me.Chk_HD_CoMa.BorderColor = System.Drawing.Color.Gray
        Me.Chk_HD_CoMa.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Chk_HD_CoMa.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_HD_CoMa.ForeColor = System.Drawing.Color.Black
        Me.Chk_HD_CoMa.LocationFloat = New DevExpress.Utils.PointFloat(26.49687!, 3.000028!)
        Me.Chk_HD_CoMa.Name = "Chk_HD_CoMa"
        Me.Chk_HD_CoMa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Chk_HD_CoMa.SizeF = New System.Drawing.SizeF(20.0!, 20.0!)
        Me.Chk_HD_CoMa.StylePriority.UseBorderColor = False
        Me.Chk_HD_CoMa.StylePriority.UseBorders = False
        Me.Chk_HD_CoMa.StylePriority.UseBorderWidth = False
        Me.Chk_HD_CoMa.StylePriority.UseFont = False
        Me.Chk_HD_CoMa.StylePriority.UseForeColor = False
        Me.Chk_HD_CoMa.StylePriority.UseTextAlignment = False
        Me.Chk_HD_CoMa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow13
        '
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell13})
        Me.XrTableRow13.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.StylePriority.UseFont = False
        Me.XrTableRow13.Weight = 0.994631214346272R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Text = " 2. Hình thức gửi dữ liệu hóa đơn điện tử:"
        Me.XrTableCell13.Weight = 2.9960464055359126R
        '
        'XrTableRow15
        '
        Me.XrTableRow15.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell15})
        Me.XrTableRow15.Name = "XrTableRow15"
        Me.XrTableRow15.Weight = 1.5472023932661156R
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1})
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Text = "XrTableCell15"
        Me.XrTableCell15.Weight = 2.9960464055359126R
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(16.64578!, 0.9999695!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(740.354!, 39.0!)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.Text = " a. Trường hợp sử dụng hóa đơn điện tử có mã trên Cổng thông tin điện tử của Cục T" & _
            "huế hoặc tổ chức cung cấp dịch vụ hóa đơn điện tử được Cục Thuế ủy thác"
        '
        'XrTableRow16
        '
        Me.XrTableRow16.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell20})
        Me.XrTableRow16.Name = "XrTableRow16"
        Me.XrTableRow16.Weight = 5.083665178044828R
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel15, Me.Chk_NNTKTDNUBND, Me.Chk_NNTDBKKhan, Me.Lbl_NNTDBKKhan, Me.XrLabel3, Me.XrLabel4})
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Text = "XrTableCell20"
        Me.XrTableCell20.Weight = 2.9960464055359126R
        '
        'XrLabel15
        '
        Me.XrLabel15.BorderColor = System.Drawing.Color.Gray
        Me.XrLabel15.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel15.ForeColor = System.Drawing.Color.Black
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(26.49687!, 108.0001!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(20.0!, 20.0!)
        Me.XrLabel15.StylePriority.UseBorderColor = False
        Me.XrLabel15.StylePriority.UseBorders = False
        Me.XrLabel15.StylePriority.UseBorderWidth = False
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UseForeColor = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Chk_NNTKTDNUBND
        '
        Me.Chk_NNTKTDNUBND.BorderColor = System.Drawing.Color.Gray
        Me.Chk_NNTKTDNUBND.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Chk_NNTKTDNUBND.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_NNTKTDNUBND.ForeColor = System.Drawing.Color.Black
        Me.Chk_NNTKTDNUBND.LocationFloat = New DevExpress.Utils.PointFloat(26.49689!, 53.50018!)
        Me.Chk_NNTKTDNUBND.Name = "Chk_NNTKTDNUBND"
        Me.Chk_NNTKTDNUBND.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Chk_NNTKTDNUBND.SizeF = New System.Drawing.SizeF(20.0!, 20.0!)
        Me.Chk_NNTKTDNUBND.StylePriority.UseBorderColor = False
        Me.Chk_NNTKTDNUBND.StylePriority.UseBorders = False
        Me.Chk_NNTKTDNUBND.StylePriority.UseBorderWidth = False
        Me.Chk_NNTKTDNUBND.StylePriority.UseFont = False
        Me.Chk_NNTKTDNUBND.StylePriority.UseForeColor = False
        Me.Chk_NNTKTDNUBND.StylePriority.UseTextAlignment = False
        Me.Chk_NNTKTDNUBND.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Chk_NNTDBKKhan
        '
        Me.Chk_NNTDBKKhan.BorderColor = System.Drawing.Color.Gray
        Me.Chk_NNTDBKKhan.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Chk_NNTDBKKhan.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_NNTDBKKhan.ForeColor = System.Drawing.Color.Black
        Me.Chk_NNTDBKKhan.LocationFloat = New DevExpress.Utils.PointFloat(26.49687!, 9.999969!)
        Me.Chk_NNTDBKKhan.Name = "Chk_NNTDBKKhan"
        Me.Chk_NNTDBKKhan.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Chk_NNTDBKKhan.SizeF = New System.Drawing.SizeF(20.0!, 20.0!)
        Me.Chk_NNTDBKKhan.StylePriority.UseBorderColor = False
        Me.Chk_NNTDBKKhan.StylePriority.UseBorders = False
        Me.Chk_NNTDBKKhan.StylePriority.UseBorderWidth = False
        Me.Chk_NNTDBKKhan.StylePriority.UseFont = False
        Me.Chk_NNTDBKKhan.StylePriority.UseForeColor = False
        Me.Chk_NNTDBKKhan.StylePriority.UseTextAlignment = False
        Me.Chk_NNTDBKKhan.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Lbl_NNTDBKKhan
        '
        Me.Lbl_NNTDBKKhan.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Lbl_NNTDBKKhan.LocationFloat = New DevExpress.Utils.PointFloat(51.69667!, 2.0!)
        Me.Lbl_NNTDBKKhan.Multiline = True
        Me.Lbl_NNTDBKKhan.Name = "Lbl_NNTDBKKhan"
        Me.Lbl_NNTDBKKhan.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_NNTDBKKhan.SizeF = New System.Drawing.SizeF(705.3032!, 40.0!)
        Me.Lbl_NNTDBKKhan.StylePriority.UseBorders = False
        Me.Lbl_NNTDBKKhan.Text = resources.GetString("Lbl_NNTDBKKhan.Text")
        '
        'XrLabel3
        '
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(51.69665!, 41.00003!)
        Me.XrLabel3.Multiline = True
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(705.303!, 58.0!)
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.Text = resources.GetString("XrLabel3.Text")
        '
        'XrLabel4
        '
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(51.69687!, 98.00002!)
        Me.XrLabel4.Multiline = True
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(705.3031!, 37.16669!)
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.Text = "Cơ quan thuế hoặc cơ quan được giao nhiệm vụ tổ chức, xử lý tài sản công theo quy " & _
            "định pháp luật về quản lý, sử dụng tài sản công (khoản 11 điều 1 Nghị định 70)"
        '
        'XrTableRow14
        '
        Me.XrTableRow14.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell14})
        Me.XrTableRow14.Name = "XrTableRow14"
        Me.XrTableRow14.Weight = 0.957791893426404R
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel6})
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Text = "XrTableCell14"
        Me.XrTableCell14.Weight = 2.9960464055359126R
        '
        'XrLabel6
        '
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(16.64578!, 1.0!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(740.354!, 25.0!)
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.Text = " b. Trường hợp sử dụng hóa đơn điện tử không có mã của cơ quan thuế:"
        '
        'XrTableRow19
        '
        Me.XrTableRow19.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell23})
        Me.XrTableRow19.Name = "XrTableRow19"
        Me.XrTableRow19.Weight = 3.68381517423463R
        '
        'XrTableCell23
        '
        Me.XrTableCell23.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Chk_CDLTTDCQT, Me.Chk_CDLQTCTN, Me.Chk_NCCNNgoai, Me.XrLabel9, Me.XrLabel7, Me.XrLabel8})
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.Text = "XrTableCell23"
        Me.XrTableCell23.Weight = 2.9960464055359126R
        '
        'Chk_CDLTTDCQT
        '
        Me.Chk_CDLTTDCQT.BorderColor = System.Drawing.Color.Gray
        Me.Chk_CDLTTDCQT.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Chk_CDLTTDCQT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_CDLTTDCQT.ForeColor = System.Drawing.Color.Black
        Me.Chk_CDLTTDCQT.LocationFloat = New DevExpress.Utils.PointFloat(26.49687!, 4.41672!)
        Me.Chk_CDLTTDCQT.Name = "Chk_CDLTTDCQT"
        Me.Chk_CDLTTDCQT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Chk_CDLTTDCQT.SizeF = New System.Drawing.SizeF(20.0!, 20.0!)
        Me.Chk_CDLTTDCQT.StylePriority.UseBorderColor = False
        Me.Chk_CDLTTDCQT.StylePriority.UseBorders = False
        Me.Chk_CDLTTDCQT.StylePriority.UseBorderWidth = False
        Me.Chk_CDLTTDCQT.StylePriority.UseFont = False
        Me.Chk_CDLTTDCQT.StylePriority.UseForeColor = False
        Me.Chk_CDLTTDCQT.StylePriority.UseTextAlignment = False
        Me.Chk_CDLTTDCQT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Chk_CDLQTCTN
        '
        Me.Chk_CDLQTCTN.BorderColor = System.Drawing.Color.Gray
        Me.Chk_CDLQTCTN.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Chk_CDLQTCTN.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_CDLQTCTN.ForeColor = System.Drawing.Color.Black
        Me.Chk_CDLQTCTN.LocationFloat = New DevExpress.Utils.PointFloat(26.49687!, 33.04176!)
        Me.Chk_CDLQTCTN.Name = "Chk_CDLQTCTN"
        Me.Chk_CDLQTCTN.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Chk_CDLQTCTN.SizeF = New System.Drawing.SizeF(20.0!, 20.0!)
        Me.Chk_CDLQTCTN.StylePriority.UseBorderColor = False
        Me.Chk_CDLQTCTN.StylePriority.UseBorders = False
        Me.Chk_CDLQTCTN.StylePriority.UseBorderWidth = False
        Me.Chk_CDLQTCTN.StylePriority.UseFont = False
        Me.Chk_CDLQTCTN.StylePriority.UseForeColor = False
        Me.Chk_CDLQTCTN.StylePriority.UseTextAlignment = False
        Me.Chk_CDLQTCTN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Chk_NCCNNgoai
        '
        Me.Chk_NCCNNgoai.BorderColor = System.Drawing.Color.Gray
        Me.Chk_NCCNNgoai.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Chk_NCCNNgoai.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_NCCNNgoai.ForeColor = System.Drawing.Color.Black
        Me.Chk_NCCNNgoai.LocationFloat = New DevExpress.Utils.PointFloat(26.49687!, 70.4167!)
        Me.Chk_NCCNNgoai.Name = "Chk_NCCNNgoai"
        Me.Chk_NCCNNgoai.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Chk_NCCNNgoai.SizeF = New System.Drawing.SizeF(20.0!, 20.0!)
        Me.Chk_NCCNNgoai.StylePriority.UseBorderColor = False
        Me.Chk_NCCNNgoai.StylePriority.UseBorders = False
        Me.Chk_NCCNNgoai.StylePriority.UseBorderWidth = False
        Me.Chk_NCCNNgoai.StylePriority.UseFont = False
        Me.Chk_NCCNNgoai.StylePriority.UseForeColor = False
        Me.Chk_NCCNNgoai.StylePriority.UseTextAlignment = False
        Me.Chk_NCCNNgoai.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel9
        '
        Me.XrLabel9.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(51.69665!, 62.41669!)
        Me.XrLabel9.Multiline = True
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(689.6574!, 37.16669!)
        Me.XrLabel9.StylePriority.UseBorders = False
        Me.XrLabel9.Text = "Nhà cung cấp ở nước ngoài không có cơ sở thường trú tại Việt Nam hoạt động thương " & _
            "mại điện từ, kinh doanh trên nền tảng số và các dịch vụ khác tại Việt Nam (điểm a" & _
            ".1 khoản 3 Nghị định 70)"
        '
        'XrLabel7
        '
        Me.XrLabel7.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(51.69665!, 1.416626!)
        Me.XrLabel7.Multiline = True
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(689.6573!, 23.00006!)
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.Text = "Chuyển dữ liệu trực tiếp đến CQT (điểm b1, khoản 3, Điều 22 của Nghị định 70)"
        '
        'XrLabel8
        '
        Me.XrLabel8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(51.69665!, 23.41669!)
        Me.XrLabel8.Multiline = True
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(689.6571!, 40.0!)
        Me.XrLabel8.StylePriority.UseBorders = False
        Me.XrLabel8.Text = "Chuyển dữ liệu qua TCTN (Thông qua tổ chức cung cấp dịch vụ hóa đơn điện tử (điểm " & _
            "b2, khoản 3, Điều 22 của Nghị định 123 (đã được sửa đổi, bổ sung theo quy định t" & _
            "ại Nghị định số 70)))"
        '
        'XrTableRow17
        '
        Me.XrTableRow17.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell21})
        Me.XrTableRow17.Name = "XrTableRow17"
        Me.XrTableRow17.Weight = 0.9577902608625122R
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell21.Multiline = True
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.StylePriority.UseFont = False
        Me.XrTableCell21.Text = " 3. Phương thức chuyển dữ liệu hóa đơn điện tử:" & Global.Microsoft.VisualBasic.ChrW(13)
        Me.XrTableCell21.Weight = 2.9960464055359126R
        '
        'XrTableRow18
        '
        Me.XrTableRow18.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell22})
        Me.XrTableRow18.Name = "XrTableRow18"
        Me.XrTableRow18.Weight = 2.5694593015516585R
        '
        'XrTableCell22
        '
        Me.XrTableCell22.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Chk_Chuyen_HD_DayDu, Me.Chk_Chuyen_Bang_TH, Me.XrLabel11, Me.XrLabel10})
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.Text = "XrTableCell22"
        Me.XrTableCell22.Weight = 2.9960464055359126R
    End Sub

End Class
