Partial Public Class Report_Hoadon6
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Report_Hoadon6))
        '
        'Lbl_Key_CKSo_KH
        '
        Me.Lbl_Key_CKSo_KH.Name = "Lbl_Key_CKSo_KH"
        Me.Lbl_Key_CKSo_KH.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Key_CKSo_KH.SizeF = New System.Drawing.SizeF(146.7084!, 24.04163!)
        Me.Lbl_Key_CKSo_KH.StylePriority.UseBorderColor = False
        Me.Lbl_Key_CKSo_KH.StylePriority.UseBorders = False
        Me.Lbl_Key_CKSo_KH.StylePriority.UseBorderWidth = False
        Me.Lbl_Key_CKSo_KH.StylePriority.UseFont = False
        Me.Lbl_Key_CKSo_KH.StylePriority.UseForeColor = False
        Me.Lbl_Key_CKSo_KH.StylePriority.UseTextAlignment = False
        Me.Lbl_Key_CKSo_KH.Text = "Key_CKSo"
        Me.Lbl_Key_CKSo_KH.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_Key_CKSo_KH.Visible = False
        '
        'Lbl_Title_ThayTheHD
        '
        Me.Lbl_Title_ThayTheHD.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.Lbl_Title_ThayTheHD.BorderWidth = 0
        Me.Lbl_Title_ThayTheHD.Font = New System.Drawing.Font("Times New Roman", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title_ThayTheHD.ForeColor = System.Drawing.Color.Navy
        Me.Lbl_Title_ThayTheHD.LocationFloat = New DevExpress.Utils.PointFloat(2.424288!, 128.2133!)
        Me.Lbl_Title_ThayTheHD.Multiline = True
        Me.Lbl_Title_ThayTheHD.Name = "Lbl_Title_ThayTheHD"
        Me.Lbl_Title_ThayTheHD.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Title_ThayTheHD.SizeF = New System.Drawing.SizeF(750.4921!, 20.0!)
        Me.Lbl_Title_ThayTheHD.StylePriority.UseBorders = False
        Me.Lbl_Title_ThayTheHD.StylePriority.UseBorderWidth = False
        Me.Lbl_Title_ThayTheHD.StylePriority.UseFont = False
        Me.Lbl_Title_ThayTheHD.StylePriority.UseForeColor = False
        Me.Lbl_Title_ThayTheHD.StylePriority.UseTextAlignment = False
        Me.Lbl_Title_ThayTheHD.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_Title_ThayTheHD.Visible = False
        '
        'Txt_Sign_KH
        '
        Me.Txt_Sign_KH.BorderColor = System.Drawing.Color.Red
        Me.Txt_Sign_KH.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Txt_Sign_KH.BorderWidth = 1
        Me.Txt_Sign_KH.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sign_KH.ForeColor = System.Drawing.Color.Red
        Me.Txt_Sign_KH.LocationFloat = New DevExpress.Utils.PointFloat(5.999995!, 58.13004!)
        Me.Txt_Sign_KH.Multiline = True
        Me.Txt_Sign_KH.Name = "Txt_Sign_KH"
        Me.Txt_Sign_KH.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Sign_KH.SizeF = New System.Drawing.SizeF(175.4579!, 24.04163!)
        Me.Txt_Sign_KH.StylePriority.UseBorderColor = False
        Me.Txt_Sign_KH.StylePriority.UseBorders = False
        Me.Txt_Sign_KH.StylePriority.UseBorderWidth = False
        Me.Txt_Sign_KH.StylePriority.UseFont = False
        Me.Txt_Sign_KH.StylePriority.UseForeColor = False
        Me.Txt_Sign_KH.StylePriority.UseTextAlignment = False
        Me.Txt_Sign_KH.Text = "Ký bởi : Công ty cổ phần Phát triển công nghệ ELROREX "
        Me.Txt_Sign_KH.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_Sign_KH.Visible = False
        '
        'Lbl_Title_Sign_NguoiBan
        '
        Me.Lbl_Title_Sign_NguoiBan.BorderWidth = 0
        Me.Lbl_Title_Sign_NguoiBan.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title_Sign_NguoiBan.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Title_Sign_NguoiBan.LocationFloat = New DevExpress.Utils.PointFloat(547.6888!, 30.96338!)
        Me.Lbl_Title_Sign_NguoiBan.Name = "Lbl_Title_Sign_NguoiBan"
        Me.Lbl_Title_Sign_NguoiBan.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Title_Sign_NguoiBan.SizeF = New System.Drawing.SizeF(179.3708!, 16.75002!)
        Me.Lbl_Title_Sign_NguoiBan.StylePriority.UseBorderWidth = False
        Me.Lbl_Title_Sign_NguoiBan.StylePriority.UseFont = False
        Me.Lbl_Title_Sign_NguoiBan.StylePriority.UseForeColor = False
        Me.Lbl_Title_Sign_NguoiBan.StylePriority.UseTextAlignment = False
        Me.Lbl_Title_Sign_NguoiBan.Text = "(Chữ ký điện tử, chữ ký số)"
        Me.Lbl_Title_Sign_NguoiBan.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Lbl_Title_NguoiBan
        '
        Me.Lbl_Title_NguoiBan.BorderWidth = 0
        Me.Lbl_Title_NguoiBan.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title_NguoiBan.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Title_NguoiBan.LocationFloat = New DevExpress.Utils.PointFloat(547.6888!, 11.96342!)
        Me.Lbl_Title_NguoiBan.Name = "Lbl_Title_NguoiBan"
        Me.Lbl_Title_NguoiBan.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Title_NguoiBan.SizeF = New System.Drawing.SizeF(179.3708!, 17.99997!)
        Me.Lbl_Title_NguoiBan.StylePriority.UseBorderWidth = False
        Me.Lbl_Title_NguoiBan.StylePriority.UseFont = False
        Me.Lbl_Title_NguoiBan.StylePriority.UseForeColor = False
        Me.Lbl_Title_NguoiBan.StylePriority.UseTextAlignment = False
        Me.Lbl_Title_NguoiBan.Text = "ĐƠN VỊ BÁN HÀNG"
        Me.Lbl_Title_NguoiBan.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Lbl_Title_NguoiBan.WordWrap = False
        '
        'Lbl_Ky_NguoiMua
        '
        Me.Lbl_Ky_NguoiMua.BorderWidth = 0
        Me.Lbl_Ky_NguoiMua.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ky_NguoiMua.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Ky_NguoiMua.LocationFloat = New DevExpress.Utils.PointFloat(10.37454!, 30.96336!)
        Me.Lbl_Ky_NguoiMua.Name = "Lbl_Ky_NguoiMua"
        Me.Lbl_Ky_NguoiMua.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Ky_NguoiMua.SizeF = New System.Drawing.SizeF(144.5975!, 16.75002!)
        Me.Lbl_Ky_NguoiMua.StylePriority.UseBorderWidth = False
        Me.Lbl_Ky_NguoiMua.StylePriority.UseFont = False
        Me.Lbl_Ky_NguoiMua.StylePriority.UseForeColor = False
        Me.Lbl_Ky_NguoiMua.StylePriority.UseTextAlignment = False
        Me.Lbl_Ky_NguoiMua.Text = "(Chữ ký số (nếu có))"
        Me.Lbl_Ky_NguoiMua.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Lbl_NguoiMua
        '
        Me.Lbl_NguoiMua.BorderWidth = 0
        Me.Lbl_NguoiMua.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_NguoiMua.ForeColor = System.Drawing.Color.Black
        Me.Lbl_NguoiMua.LocationFloat = New DevExpress.Utils.PointFloat(16.37454!, 11.96342!)
        Me.Lbl_NguoiMua.Name = "Lbl_NguoiMua"
        Me.Lbl_NguoiMua.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_NguoiMua.SizeF = New System.Drawing.SizeF(126.0!, 17.99997!)
        Me.Lbl_NguoiMua.StylePriority.UseBorderWidth = False
        Me.Lbl_NguoiMua.StylePriority.UseFont = False
        Me.Lbl_NguoiMua.StylePriority.UseForeColor = False
        Me.Lbl_NguoiMua.StylePriority.UseTextAlignment = False
        Me.Lbl_NguoiMua.Text = "ĐƠN VỊ MUA HÀNG"
        Me.Lbl_NguoiMua.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Lbl_NguoiMua.WordWrap = False
        '
        'Txt_Sign
        '
        Me.Txt_Sign.BorderColor = System.Drawing.Color.Red
        Me.Txt_Sign.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Txt_Sign.BorderWidth = 1
        Me.Txt_Sign.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sign.ForeColor = System.Drawing.Color.Red
        Me.Txt_Sign.LocationFloat = New DevExpress.Utils.PointFloat(507.7234!, 58.13007!)
        Me.Txt_Sign.Multiline = True
        Me.Txt_Sign.Name = "Txt_Sign"
        Me.Txt_Sign.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Sign.SizeF = New System.Drawing.SizeF(245.9726!, 24.04156!)
        Me.Txt_Sign.StylePriority.UseBorderColor = False
        Me.Txt_Sign.StylePriority.UseBorders = False
        Me.Txt_Sign.StylePriority.UseBorderWidth = False
        Me.Txt_Sign.StylePriority.UseFont = False
        Me.Txt_Sign.StylePriority.UseForeColor = False
        Me.Txt_Sign.StylePriority.UseTextAlignment = False
        Me.Txt_Sign.Text = "Ký bởi : Công ty cổ phần Phát triển công nghệ ELROREX "
        Me.Txt_Sign.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_Sign.Visible = False
        '
        'XrTable_TienBangChu
        '
        Me.XrTable_TienBangChu.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable_TienBangChu.BorderWidth = 1
        Me.XrTable_TienBangChu.LocationFloat = New DevExpress.Utils.PointFloat(1.000261!, 240.0!)
        Me.XrTable_TienBangChu.Name = "XrTable_TienBangChu"
        Me.XrTable_TienBangChu.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrRow_TienBangChu, Me.XrRow_ChuKy})
        Me.XrTable_TienBangChu.SizeF = New System.Drawing.SizeF(756.9998!, 183.1905!)
        Me.XrTable_TienBangChu.StylePriority.UseBorders = False
        Me.XrTable_TienBangChu.StylePriority.UseBorderWidth = False
        '
        'XrRow_TienBangChu
        '
        Me.XrRow_TienBangChu.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell35, Me.XrTableCell38})
        Me.XrRow_TienBangChu.Name = "XrRow_TienBangChu"
        Me.XrRow_TienBangChu.Weight = 1.0R
        '
        'XrTableCell35
        '
        Me.XrTableCell35.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell35.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Lbl_Tien_bangchu1})
        Me.XrTableCell35.Name = "XrTableCell35"
        Me.XrTableCell35.StylePriority.UseBorders = False
        Me.XrTableCell35.Weight = 0.65717486243108415R
        '
        'Lbl_Tien_bangchu1
        '
        Me.Lbl_Tien_bangchu1.BorderWidth = 0
        Me.Lbl_Tien_bangchu1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tien_bangchu1.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Tien_bangchu1.LocationFloat = New DevExpress.Utils.PointFloat(2.424288!, 3.166763!)
        Me.Lbl_Tien_bangchu1.Name = "Lbl_Tien_bangchu1"
        Me.Lbl_Tien_bangchu1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Tien_bangchu1.SizeF = New System.Drawing.SizeF(160.6587!, 27.83318!)
        Me.Lbl_Tien_bangchu1.StylePriority.UseBorderWidth = False
        Me.Lbl_Tien_bangchu1.StylePriority.UseFont = False
        Me.Lbl_Tien_bangchu1.StylePriority.UseForeColor = False
        Me.Lbl_Tien_bangchu1.StylePriority.UseTextAlignment = False
        Me.Lbl_Tien_bangchu1.Text = "Số tiền viết bằng chữ:"
        Me.Lbl_Tien_bangchu1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell38
        '
        Me.XrTableCell38.Borders = CType((DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell38.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.ThanhTien_Text})
        Me.XrTableCell38.Name = "XrTableCell38"
        Me.XrTableCell38.StylePriority.UseBorders = False
        Me.XrTableCell38.Weight = 2.3428251375689153R
        '
        'ThanhTien_Text
        '
        Me.ThanhTien_Text.BorderWidth = 0
        Me.ThanhTien_Text.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThanhTien_Text.ForeColor = System.Drawing.Color.Black
        Me.ThanhTien_Text.LocationFloat = New DevExpress.Utils.PointFloat(1.0!, 3.166786!)
        Me.ThanhTien_Text.Name = "ThanhTien_Text"
        Me.ThanhTien_Text.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        Me.ThanhTien_Text.SizeF = New System.Drawing.SizeF(585.6625!, 27.83318!)
        Me.ThanhTien_Text.StylePriority.UseBorderWidth = False
        Me.ThanhTien_Text.StylePriority.UseFont = False
        Me.ThanhTien_Text.StylePriority.UseForeColor = False
        Me.ThanhTien_Text.StylePriority.UsePadding = False
        Me.ThanhTien_Text.StylePriority.UseTextAlignment = False
        Me.ThanhTien_Text.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrRow_ChuKy
        '
        Me.XrRow_ChuKy.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell54})
        Me.XrRow_ChuKy.Name = "XrRow_ChuKy"
        Me.XrRow_ChuKy.Weight = 4.5193641048540077R
        '
        'XrTableCell54
        '
        Me.XrTableCell54.BorderWidth = 0
        Me.XrTableCell54.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Lbl_NguoiChuyenDoi, Me.Lbl_Ky_NguoiChuyenDoi, Me.Lbl_NgayChuyenDoi, Me.Txt_Sign_CQT, Me.Lbl_Title_CQT, Me.Lbl_Title_Sign_CQT, Me.Lbl_Key_CKSo_CQT, Me.Lbl_Title_ThayTheHD, Me.Lbl_Key_CKSo_KH, Me.Lbl_Key_CKSo_CTy, Me.Txt_Sign_KH, Me.Lbl_Title_Sign_NguoiBan, Me.Lbl_Title_NguoiBan, Me.Lbl_NguoiMua, Me.Txt_Sign, Me.Lbl_Ky_NguoiMua, Me.Img_Sign_KH, Me.Img_Sign_CQT, Me.Img_Sign})
        Me.XrTableCell54.Name = "XrTableCell54"
        Me.XrTableCell54.StylePriority.UseBorderWidth = False
        Me.XrTableCell54.Weight = 2.9999999999999996R
        '
        'Lbl_NguoiChuyenDoi
        '
        Me.Lbl_NguoiChuyenDoi.BorderWidth = 0
        Me.Lbl_NguoiChuyenDoi.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_NguoiChuyenDoi.ForeColor = System.Drawing.Color.Black
        Me.Lbl_NguoiChuyenDoi.LocationFloat = New DevExpress.Utils.PointFloat(166.8271!, 30.96333!)
        Me.Lbl_NguoiChuyenDoi.Name = "Lbl_NguoiChuyenDoi"
        Me.Lbl_NguoiChuyenDoi.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_NguoiChuyenDoi.SizeF = New System.Drawing.SizeF(132.004!, 16.75003!)
        Me.Lbl_NguoiChuyenDoi.StylePriority.UseBorderWidth = False
        Me.Lbl_NguoiChuyenDoi.StylePriority.UseFont = False
        Me.Lbl_NguoiChuyenDoi.StylePriority.UseForeColor = False
        Me.Lbl_NguoiChuyenDoi.StylePriority.UseTextAlignment = False
        Me.Lbl_NguoiChuyenDoi.Text = "Người chuyển đổi"
        Me.Lbl_NguoiChuyenDoi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Lbl_NguoiChuyenDoi.Visible = False
        '
        'Lbl_Ky_NguoiChuyenDoi
        '
        Me.Lbl_Ky_NguoiChuyenDoi.BorderWidth = 0
        Me.Lbl_Ky_NguoiChuyenDoi.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ky_NguoiChuyenDoi.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Ky_NguoiChuyenDoi.LocationFloat = New DevExpress.Utils.PointFloat(166.8271!, 47.71334!)
        Me.Lbl_Ky_NguoiChuyenDoi.Name = "Lbl_Ky_NguoiChuyenDoi"
        Me.Lbl_Ky_NguoiChuyenDoi.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Ky_NguoiChuyenDoi.SizeF = New System.Drawing.SizeF(132.004!, 16.75002!)
        Me.Lbl_Ky_NguoiChuyenDoi.StylePriority.UseBorderWidth = False
        Me.Lbl_Ky_NguoiChuyenDoi.StylePriority.UseFont = False
        Me.Lbl_Ky_NguoiChuyenDoi.StylePriority.UseForeColor = False
        Me.Lbl_Ky_NguoiChuyenDoi.StylePriority.UseTextAlignment = False
        Me.Lbl_Ky_NguoiChuyenDoi.Text = "(Ký, ghi rõ họ tên)"
        Me.Lbl_Ky_NguoiChuyenDoi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.Lbl_Ky_NguoiChuyenDoi.Visible = False
        '
        'Lbl_NgayChuyenDoi
        '
        Me.Lbl_NgayChuyenDoi.BorderWidth = 0
        Me.Lbl_NgayChuyenDoi.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_NgayChuyenDoi.ForeColor = System.Drawing.Color.Black
        Me.Lbl_NgayChuyenDoi.LocationFloat = New DevExpress.Utils.PointFloat(153.7771!, 12.3333!)
        Me.Lbl_NgayChuyenDoi.Name = "Lbl_NgayChuyenDoi"
        Me.Lbl_NgayChuyenDoi.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_NgayChuyenDoi.SizeF = New System.Drawing.SizeF(165.0!, 18.00003!)
        Me.Lbl_NgayChuyenDoi.StylePriority.UseBorderWidth = False
        Me.Lbl_NgayChuyenDoi.StylePriority.UseFont = False
        Me.Lbl_NgayChuyenDoi.StylePriority.UseForeColor = False
        Me.Lbl_NgayChuyenDoi.StylePriority.UseTextAlignment = False
        Me.Lbl_NgayChuyenDoi.Text = "Ngày 01 tháng 01 năm 2025"
        Me.Lbl_NgayChuyenDoi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Lbl_NgayChuyenDoi.Visible = False
        '
        'Txt_Sign_CQT
        '
        Me.Txt_Sign_CQT.BorderColor = System.Drawing.Color.Red
        Me.Txt_Sign_CQT.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Txt_Sign_CQT.BorderWidth = 1
        Me.Txt_Sign_CQT.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sign_CQT.ForeColor = System.Drawing.Color.Red
        Me.Txt_Sign_CQT.LocationFloat = New DevExpress.Utils.PointFloat(316.4999!, 58.13004!)
        Me.Txt_Sign_CQT.Multiline = True
        Me.Txt_Sign_CQT.Name = "Txt_Sign_CQT"
        Me.Txt_Sign_CQT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Sign_CQT.SizeF = New System.Drawing.SizeF(180.0!, 24.04156!)
        Me.Txt_Sign_CQT.StylePriority.UseBorderColor = False
        Me.Txt_Sign_CQT.StylePriority.UseBorders = False
        Me.Txt_Sign_CQT.StylePriority.UseBorderWidth = False
        Me.Txt_Sign_CQT.StylePriority.UseFont = False
        Me.Txt_Sign_CQT.StylePriority.UseForeColor = False
        Me.Txt_Sign_CQT.StylePriority.UseTextAlignment = False
        Me.Txt_Sign_CQT.Text = "Ký bởi : TỔNG CỤC THUẾ"
        Me.Txt_Sign_CQT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_Sign_CQT.Visible = False
        '
        'Lbl_Title_CQT
        '
        Me.Lbl_Title_CQT.BorderWidth = 0
        Me.Lbl_Title_CQT.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title_CQT.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Title_CQT.LocationFloat = New DevExpress.Utils.PointFloat(320.054!, 11.96342!)
        Me.Lbl_Title_CQT.Name = "Lbl_Title_CQT"
        Me.Lbl_Title_CQT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Title_CQT.SizeF = New System.Drawing.SizeF(176.8918!, 17.99997!)
        Me.Lbl_Title_CQT.StylePriority.UseBorderWidth = False
        Me.Lbl_Title_CQT.StylePriority.UseFont = False
        Me.Lbl_Title_CQT.StylePriority.UseForeColor = False
        Me.Lbl_Title_CQT.StylePriority.UseTextAlignment = False
        Me.Lbl_Title_CQT.Text = "CƠ QUAN THUẾ"
        Me.Lbl_Title_CQT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Lbl_Title_CQT.Visible = False
        Me.Lbl_Title_CQT.WordWrap = False
        '
        'Lbl_Title_Sign_CQT
        '
        Me.Lbl_Title_Sign_CQT.BorderWidth = 0
        Me.Lbl_Title_Sign_CQT.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title_Sign_CQT.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Title_Sign_CQT.LocationFloat = New DevExpress.Utils.PointFloat(320.054!, 30.96336!)
        Me.Lbl_Title_Sign_CQT.Name = "Lbl_Title_Sign_CQT"
        Me.Lbl_Title_Sign_CQT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Title_Sign_CQT.SizeF = New System.Drawing.SizeF(176.8918!, 16.75002!)
        Me.Lbl_Title_Sign_CQT.StylePriority.UseBorderWidth = False
        Me.Lbl_Title_Sign_CQT.StylePriority.UseFont = False
        Me.Lbl_Title_Sign_CQT.StylePriority.UseForeColor = False
        Me.Lbl_Title_Sign_CQT.StylePriority.UseTextAlignment = False
        Me.Lbl_Title_Sign_CQT.Text = "(Chữ ký điện tử, chữ ký số)"
        Me.Lbl_Title_Sign_CQT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Lbl_Title_Sign_CQT.Visible = False
        '
        'Lbl_Key_CKSo_CQT
        '
        Me.Lbl_Key_CKSo_CQT.BorderColor = System.Drawing.Color.Red
        Me.Lbl_Key_CKSo_CQT.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Lbl_Key_CKSo_CQT.BorderWidth = 0
        Me.Lbl_Key_CKSo_CQT.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Key_CKSo_CQT.ForeColor = System.Drawing.Color.Red
        Me.Lbl_Key_CKSo_CQT.LocationFloat = New DevExpress.Utils.PointFloat(320.054!, 104.1718!)
        Me.Lbl_Key_CKSo_CQT.Multiline = True
        Me.Lbl_Key_CKSo_CQT.Name = "Lbl_Key_CKSo_CQT"
        Me.Lbl_Key_CKSo_CQT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Key_CKSo_CQT.SizeF = New System.Drawing.SizeF(169.3031!, 24.04153!)
        Me.Lbl_Key_CKSo_CQT.StylePriority.UseBorderColor = False
        Me.Lbl_Key_CKSo_CQT.StylePriority.UseBorders = False
        Me.Lbl_Key_CKSo_CQT.StylePriority.UseBorderWidth = False
        Me.Lbl_Key_CKSo_CQT.StylePriority.UseFont = False
        Me.Lbl_Key_CKSo_CQT.StylePriority.UseForeColor = False
        Me.Lbl_Key_CKSo_CQT.StylePriority.UseTextAlignment = False
        Me.Lbl_Key_CKSo_CQT.Text = "Key_CKSo"
        Me.Lbl_Key_CKSo_CQT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_Key_CKSo_CQT.Visible = False
        '
        'Img_Sign_KH
        '
        Me.Img_Sign_KH.BorderWidth = 0
        Me.Img_Sign_KH.Image = CType(resources.GetObject("Img_Sign_KH.Image"), System.Drawing.Image)
        Me.Img_Sign_KH.LocationFloat = New DevExpress.Utils.PointFloat(6.0!, 60.13007!)
        Me.Img_Sign_KH.Name = "Img_Sign_KH"
        Me.Img_Sign_KH.SizeF = New System.Drawing.SizeF(47.0!, 30.04156!)
        Me.Img_Sign_KH.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        Me.Img_Sign_KH.StylePriority.UseBorderWidth = False
        Me.Img_Sign_KH.Visible = False
        '
        'Img_Sign
        '
        Me.Img_Sign.BorderWidth = 0
        Me.Img_Sign.Image = CType(resources.GetObject("Img_Sign.Image"), System.Drawing.Image)
        Me.Img_Sign.LocationFloat = New DevExpress.Utils.PointFloat(509.9958!, 60.13007!)
        Me.Img_Sign.Name = "Img_Sign"
        Me.Img_Sign.SizeF = New System.Drawing.SizeF(47.0!, 30.04156!)
        Me.Img_Sign.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        Me.Img_Sign.StylePriority.UseBorderWidth = False
        Me.Img_Sign.Visible = False
        '
        'Img_Sign_CQT
        '
        Me.Img_Sign_CQT.BorderWidth = 0
        Me.Img_Sign_CQT.Image = CType(resources.GetObject("Img_Sign_CQT.Image"), System.Drawing.Image)
        Me.Img_Sign_CQT.LocationFloat = New DevExpress.Utils.PointFloat(318.9889!, 60.13007!)
        Me.Img_Sign_CQT.Name = "Img_Sign_CQT"
        Me.Img_Sign_CQT.SizeF = New System.Drawing.SizeF(47.0!, 30.04156!)
        Me.Img_Sign_CQT.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        Me.Img_Sign_CQT.StylePriority.UseBorderWidth = False
        Me.Img_Sign_CQT.Visible = False
        '
        'XrTable_TongTien
        '
        Me.XrTable_TongTien.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable_TongTien.ForeColor = System.Drawing.Color.Black
        Me.XrTable_TongTien.LocationFloat = New DevExpress.Utils.PointFloat(1.000261!, 0.0!)
        Me.XrTable_TongTien.Name = "XrTable_TongTien"
        Me.XrTable_TongTien.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrRow_TienHang, Me.XrRow_TienGiamGia, Me.XrRow_TienKhongVAT, Me.XrRow_VAT0, Me.XrRow_VAT5, Me.XrRow_VAT10, Me.XrRow_VATKhac, Me.XrRow_TongThue, Me.XrRow_TienDichVu, Me.XrRow_TongCong})
        Me.XrTable_TongTien.SizeF = New System.Drawing.SizeF(756.9998!, 240.0!)
        Me.XrTable_TongTien.StylePriority.UseBorders = False
        Me.XrTable_TongTien.StylePriority.UseForeColor = False
        '
        'XrRow_TienHang
        '
        Me.XrRow_TienHang.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell15, Me.XrTableCell45})
        Me.XrRow_TienHang.Name = "XrRow_TienHang"
        Me.XrRow_TienHang.Weight = 1.0R
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell15.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel49})
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.StylePriority.UseBorders = False
        Me.XrTableCell15.Weight = 2.600982879750241R
        '
        'XrLabel49
        '
        Me.XrLabel49.BorderWidth = 0
        Me.XrLabel49.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel49.ForeColor = System.Drawing.Color.Black
        Me.XrLabel49.LocationFloat = New DevExpress.Utils.PointFloat(372.5791!, 1.249949!)
        Me.XrLabel49.Name = "XrLabel49"
        Me.XrLabel49.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel49.SizeF = New System.Drawing.SizeF(287.4167!, 20.0!)
        Me.XrLabel49.StylePriority.UseBorderWidth = False
        Me.XrLabel49.StylePriority.UseFont = False
        Me.XrLabel49.StylePriority.UseForeColor = False
        Me.XrLabel49.StylePriority.UseTextAlignment = False
        Me.XrLabel49.Text = "Tổng cộng tiền hàng hóa, dịch vụ"
        Me.XrLabel49.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel49.WordWrap = False
        '
        'XrTableCell45
        '
        Me.XrTableCell45.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tong_TienHang})
        Me.XrTableCell45.Name = "XrTableCell45"
        Me.XrTableCell45.Weight = 0.3643125201609839R
        '
        'Txt_Tong_TienHang
        '
        Me.Txt_Tong_TienHang.BorderWidth = 0
        Me.Txt_Tong_TienHang.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tong_TienHang.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_TienHang.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1.249949!)
        Me.Txt_Tong_TienHang.Name = "Txt_Tong_TienHang"
        Me.Txt_Tong_TienHang.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_TienHang.SizeF = New System.Drawing.SizeF(90.70032!, 20.00001!)
        Me.Txt_Tong_TienHang.StylePriority.UseBorderWidth = False
        Me.Txt_Tong_TienHang.StylePriority.UseFont = False
        Me.Txt_Tong_TienHang.StylePriority.UseForeColor = False
        Me.Txt_Tong_TienHang.StylePriority.UseTextAlignment = False
        Me.Txt_Tong_TienHang.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrRow_TienGiamGia
        '
        Me.XrRow_TienGiamGia.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell13, Me.XrTableCell14})
        Me.XrRow_TienGiamGia.Name = "XrRow_TienGiamGia"
        Me.XrRow_TienGiamGia.Weight = 1.0R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Lbl_Title_GiamGia})
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Weight = 2.6009838342246425R
        '
        'Lbl_Title_GiamGia
        '
        Me.Lbl_Title_GiamGia.BorderWidth = 0
        Me.Lbl_Title_GiamGia.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title_GiamGia.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Title_GiamGia.LocationFloat = New DevExpress.Utils.PointFloat(434.0375!, 2.000046!)
        Me.Lbl_Title_GiamGia.Name = "Lbl_Title_GiamGia"
        Me.Lbl_Title_GiamGia.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Title_GiamGia.SizeF = New System.Drawing.SizeF(225.9583!, 20.0!)
        Me.Lbl_Title_GiamGia.StylePriority.UseBorderWidth = False
        Me.Lbl_Title_GiamGia.StylePriority.UseFont = False
        Me.Lbl_Title_GiamGia.StylePriority.UseForeColor = False
        Me.Lbl_Title_GiamGia.StylePriority.UseTextAlignment = False
        Me.Lbl_Title_GiamGia.Text = "Tiền giảm giá, chiết khấu"
        Me.Lbl_Title_GiamGia.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.Lbl_Title_GiamGia.WordWrap = False
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tien_GiamGia})
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Weight = 0.3643115656865818R
        '
        'Txt_Tien_GiamGia
        '
        Me.Txt_Tien_GiamGia.BorderWidth = 0
        Me.Txt_Tien_GiamGia.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tien_GiamGia.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tien_GiamGia.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 2.000032!)
        Me.Txt_Tien_GiamGia.Name = "Txt_Tien_GiamGia"
        Me.Txt_Tien_GiamGia.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tien_GiamGia.SizeF = New System.Drawing.SizeF(90.70032!, 20.00001!)
        Me.Txt_Tien_GiamGia.StylePriority.UseBorderWidth = False
        Me.Txt_Tien_GiamGia.StylePriority.UseFont = False
        Me.Txt_Tien_GiamGia.StylePriority.UseForeColor = False
        Me.Txt_Tien_GiamGia.StylePriority.UseTextAlignment = False
        Me.Txt_Tien_GiamGia.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrRow_TienKhongVAT
        '
        Me.XrRow_TienKhongVAT.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell50, Me.XrTableCell61})
        Me.XrRow_TienKhongVAT.Name = "XrRow_TienKhongVAT"
        Me.XrRow_TienKhongVAT.Weight = 1.0R
        '
        'XrTableCell50
        '
        Me.XrTableCell50.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Lbl_Title_KhongVAT})
        Me.XrTableCell50.Name = "XrTableCell50"
        Me.XrTableCell50.Weight = 2.6009843169731273R
        '
        'Lbl_Title_KhongVAT
        '
        Me.Lbl_Title_KhongVAT.BorderWidth = 0
        Me.Lbl_Title_KhongVAT.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title_KhongVAT.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Title_KhongVAT.LocationFloat = New DevExpress.Utils.PointFloat(259.8499!, 1.999977!)
        Me.Lbl_Title_KhongVAT.Name = "Lbl_Title_KhongVAT"
        Me.Lbl_Title_KhongVAT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Title_KhongVAT.SizeF = New System.Drawing.SizeF(400.1459!, 20.00001!)
        Me.Lbl_Title_KhongVAT.StylePriority.UseBorderWidth = False
        Me.Lbl_Title_KhongVAT.StylePriority.UseFont = False
        Me.Lbl_Title_KhongVAT.StylePriority.UseForeColor = False
        Me.Lbl_Title_KhongVAT.StylePriority.UseTextAlignment = False
        Me.Lbl_Title_KhongVAT.Text = "Hàng hóa không chịu thuế GTGT: KCT"
        Me.Lbl_Title_KhongVAT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.Lbl_Title_KhongVAT.WordWrap = False
        '
        'XrTableCell61
        '
        Me.XrTableCell61.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_KhongVAT})
        Me.XrTableCell61.Name = "XrTableCell61"
        Me.XrTableCell61.Weight = 0.3643110829380969R
        '
        'Txt_KhongVAT
        '
        Me.Txt_KhongVAT.BorderWidth = 0
        Me.Txt_KhongVAT.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_KhongVAT.ForeColor = System.Drawing.Color.Black
    End Sub

End Class
