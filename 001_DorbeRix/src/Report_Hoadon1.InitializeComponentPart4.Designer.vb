Partial Public Class Report_Hoadon1
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the DevExpress Report Designer
    'It can be modified using the DevExpress Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'TEN_CONGTY
        '
        Me.TEN_CONGTY.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel10
        '
        Me.XrLabel10.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel10.ForeColor = System.Drawing.Color.Black
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(573.8216!, 40.91674!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(91.17456!, 22.0!)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseForeColor = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        Me.XrLabel10.Text = "Số hóa đơn:"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'LBL_LIENHOADON
        '
        Me.LBL_LIENHOADON.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_LIENHOADON.ForeColor = System.Drawing.Color.Black
        Me.LBL_LIENHOADON.LocationFloat = New DevExpress.Utils.PointFloat(182.4581!, 53.66672!)
        Me.LBL_LIENHOADON.Name = "LBL_LIENHOADON"
        Me.LBL_LIENHOADON.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.LBL_LIENHOADON.SizeF = New System.Drawing.SizeF(391.3635!, 18.0!)
        Me.LBL_LIENHOADON.StylePriority.UseFont = False
        Me.LBL_LIENHOADON.StylePriority.UseForeColor = False
        Me.LBL_LIENHOADON.StylePriority.UseTextAlignment = False
        Me.LBL_LIENHOADON.Text = "(Hóa đơn chuyển đổi từ hóa điện tử)"
        Me.LBL_LIENHOADON.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.LBL_LIENHOADON.Visible = False
        '
        'Lbl_TaiKhoan_CTy
        '
        Me.Lbl_TaiKhoan_CTy.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_TaiKhoan_CTy.ForeColor = System.Drawing.Color.Black
        Me.Lbl_TaiKhoan_CTy.LocationFloat = New DevExpress.Utils.PointFloat(4.3748!, 177.3334!)
        Me.Lbl_TaiKhoan_CTy.Name = "Lbl_TaiKhoan_CTy"
        Me.Lbl_TaiKhoan_CTy.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_TaiKhoan_CTy.SizeF = New System.Drawing.SizeF(95.0!, 22.0!)
        Me.Lbl_TaiKhoan_CTy.StylePriority.UseFont = False
        Me.Lbl_TaiKhoan_CTy.StylePriority.UseForeColor = False
        Me.Lbl_TaiKhoan_CTy.StylePriority.UseTextAlignment = False
        Me.Lbl_TaiKhoan_CTy.Text = "Số tài khoản:"
        Me.Lbl_TaiKhoan_CTy.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_TaiKhoan_CTy.WordWrap = False
        '
        'TEN_NH_CONGTY
        '
        Me.TEN_NH_CONGTY.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEN_NH_CONGTY.ForeColor = System.Drawing.Color.Black
        Me.TEN_NH_CONGTY.LocationFloat = New DevExpress.Utils.PointFloat(97.3748!, 177.3334!)
        Me.TEN_NH_CONGTY.Name = "TEN_NH_CONGTY"
        Me.TEN_NH_CONGTY.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 8, 0, 0, 100.0!)
        Me.TEN_NH_CONGTY.SizeF = New System.Drawing.SizeF(539.3215!, 22.0!)
        Me.TEN_NH_CONGTY.StylePriority.UseFont = False
        Me.TEN_NH_CONGTY.StylePriority.UseForeColor = False
        Me.TEN_NH_CONGTY.StylePriority.UsePadding = False
        Me.TEN_NH_CONGTY.StylePriority.UseTextAlignment = False
        Me.TEN_NH_CONGTY.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'TEL_CONGTY
        '
        Me.TEL_CONGTY.AutoWidth = True
        Me.TEL_CONGTY.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEL_CONGTY.ForeColor = System.Drawing.Color.Black
        Me.TEL_CONGTY.LocationFloat = New DevExpress.Utils.PointFloat(439.0003!, 123.2917!)
        Me.TEL_CONGTY.Name = "TEL_CONGTY"
        Me.TEL_CONGTY.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.TEL_CONGTY.SizeF = New System.Drawing.SizeF(197.696!, 22.0!)
        Me.TEL_CONGTY.StylePriority.UseFont = False
        Me.TEL_CONGTY.StylePriority.UseForeColor = False
        Me.TEL_CONGTY.StylePriority.UseTextAlignment = False
        Me.TEL_CONGTY.Text = " "
        Me.TEL_CONGTY.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.TEL_CONGTY.WordWrap = False
        '
        'MST_CONGTY
        '
        Me.MST_CONGTY.AutoWidth = True
        Me.MST_CONGTY.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MST_CONGTY.ForeColor = System.Drawing.Color.Black
        Me.MST_CONGTY.LocationFloat = New DevExpress.Utils.PointFloat(105.3748!, 123.2917!)
        Me.MST_CONGTY.Name = "MST_CONGTY"
        Me.MST_CONGTY.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.MST_CONGTY.SizeF = New System.Drawing.SizeF(134.5835!, 22.00002!)
        Me.MST_CONGTY.StylePriority.UseFont = False
        Me.MST_CONGTY.StylePriority.UseForeColor = False
        Me.MST_CONGTY.StylePriority.UseTextAlignment = False
        Me.MST_CONGTY.Text = " 0100000000-001"
        Me.MST_CONGTY.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.MST_CONGTY.WordWrap = False
        '
        'DIACHI_CONGTY
        '
        Me.DIACHI_CONGTY.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DIACHI_CONGTY.ForeColor = System.Drawing.Color.Black
        Me.DIACHI_CONGTY.LocationFloat = New DevExpress.Utils.PointFloat(62.3748!, 150.8751!)
        Me.DIACHI_CONGTY.Multiline = True
        Me.DIACHI_CONGTY.Name = "DIACHI_CONGTY"
        Me.DIACHI_CONGTY.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.DIACHI_CONGTY.SizeF = New System.Drawing.SizeF(574.3215!, 22.0!)
        Me.DIACHI_CONGTY.StylePriority.UseFont = False
        Me.DIACHI_CONGTY.StylePriority.UseForeColor = False
        Me.DIACHI_CONGTY.StylePriority.UsePadding = False
        Me.DIACHI_CONGTY.StylePriority.UseTextAlignment = False
        Me.DIACHI_CONGTY.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel13
        '
        Me.XrLabel13.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel13.ForeColor = System.Drawing.Color.Black
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(4.3748!, 97.29172!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(108.0!, 22.0!)
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UseForeColor = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        Me.XrLabel13.Text = "Tên người bán:"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel13.WordWrap = False
        '
        'XrLabel1
        '
        Me.XrLabel1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.ForeColor = System.Drawing.Color.Black
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(359.0003!, 123.2917!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(80.0!, 22.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseForeColor = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "Điện thoại:"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'TEN_HOADON
        '
        Me.TEN_HOADON.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEN_HOADON.ForeColor = System.Drawing.Color.Black
        Me.TEN_HOADON.LocationFloat = New DevExpress.Utils.PointFloat(197.9165!, 13.16674!)
        Me.TEN_HOADON.Name = "TEN_HOADON"
        Me.TEN_HOADON.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.TEN_HOADON.SizeF = New System.Drawing.SizeF(363.4466!, 24.91672!)
        Me.TEN_HOADON.StylePriority.UseFont = False
        Me.TEN_HOADON.StylePriority.UseForeColor = False
        Me.TEN_HOADON.StylePriority.UseTextAlignment = False
        Me.TEN_HOADON.Text = "HÓA ĐƠN GIÁ TRỊ GIA TĂNG"
        Me.TEN_HOADON.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel8
        '
        Me.XrLabel8.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel8.ForeColor = System.Drawing.Color.Black
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(561.363!, 17.16674!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(103.6331!, 21.99999!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseForeColor = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "Ký hiệu:"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'NGAY_HOADON
        '
        Me.NGAY_HOADON.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NGAY_HOADON.ForeColor = System.Drawing.Color.Black
        Me.NGAY_HOADON.LocationFloat = New DevExpress.Utils.PointFloat(197.9165!, 41.0!)
        Me.NGAY_HOADON.Name = "NGAY_HOADON"
        Me.NGAY_HOADON.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.NGAY_HOADON.SizeF = New System.Drawing.SizeF(363.4466!, 18.0!)
        Me.NGAY_HOADON.StylePriority.UseFont = False
        Me.NGAY_HOADON.StylePriority.UseForeColor = False
        Me.NGAY_HOADON.StylePriority.UseTextAlignment = False
        Me.NGAY_HOADON.Text = "Ngày 20 tháng 11 năm 2021"
        Me.NGAY_HOADON.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'So_HoaDon
        '
        Me.So_HoaDon.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.So_HoaDon.ForeColor = System.Drawing.Color.Black
        Me.So_HoaDon.LocationFloat = New DevExpress.Utils.PointFloat(665.9961!, 37.91674!)
        Me.So_HoaDon.Name = "So_HoaDon"
        Me.So_HoaDon.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.So_HoaDon.SizeF = New System.Drawing.SizeF(87.49365!, 22.0!)
        Me.So_HoaDon.StylePriority.UseFont = False
        Me.So_HoaDon.StylePriority.UseForeColor = False
        Me.So_HoaDon.StylePriority.UseTextAlignment = False
        Me.So_HoaDon.Text = "00000001"
        Me.So_HoaDon.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine2
        '
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(1.374802!, 86.29173!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(757.6252!, 6.000008!)
        '
        'Txt_HT_THANHTOAN
        '
        Me.Txt_HT_THANHTOAN.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_HT_THANHTOAN.ForeColor = System.Drawing.Color.Black
        Me.Txt_HT_THANHTOAN.LocationFloat = New DevExpress.Utils.PointFloat(158.3748!, 340.2917!)
        Me.Txt_HT_THANHTOAN.Name = "Txt_HT_THANHTOAN"
        Me.Txt_HT_THANHTOAN.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_HT_THANHTOAN.SizeF = New System.Drawing.SizeF(326.0424!, 22.0!)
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
        Me.TEN_NH_KHACHHANG.LocationFloat = New DevExpress.Utils.PointFloat(97.3748!, 315.2917!)
        Me.TEN_NH_KHACHHANG.Name = "TEN_NH_KHACHHANG"
        Me.TEN_NH_KHACHHANG.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 8, 0, 0, 100.0!)
        Me.TEN_NH_KHACHHANG.SizeF = New System.Drawing.SizeF(387.0424!, 22.0!)
        Me.TEN_NH_KHACHHANG.StylePriority.UseFont = False
        Me.TEN_NH_KHACHHANG.StylePriority.UseForeColor = False
        Me.TEN_NH_KHACHHANG.StylePriority.UsePadding = False
        Me.TEN_NH_KHACHHANG.StylePriority.UseTextAlignment = False
        Me.TEN_NH_KHACHHANG.Text = " "
        Me.TEN_NH_KHACHHANG.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel3
        '
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.ForeColor = System.Drawing.Color.Black
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(4.3748!, 340.2917!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(155.0!, 22.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseForeColor = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "Hình thức thanh toán:"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel3.WordWrap = False
        '
        'KyHieu_HoaDon
        '
        Me.KyHieu_HoaDon.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KyHieu_HoaDon.ForeColor = System.Drawing.Color.Black
        Me.KyHieu_HoaDon.LocationFloat = New DevExpress.Utils.PointFloat(665.9961!, 16.16674!)
        Me.KyHieu_HoaDon.Name = "KyHieu_HoaDon"
        Me.KyHieu_HoaDon.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.KyHieu_HoaDon.SizeF = New System.Drawing.SizeF(85.00397!, 22.0!)
        Me.KyHieu_HoaDon.StylePriority.UseFont = False
        Me.KyHieu_HoaDon.StylePriority.UseForeColor = False
        Me.KyHieu_HoaDon.StylePriority.UseTextAlignment = False
        Me.KyHieu_HoaDon.Text = "1K21TAC"
        Me.KyHieu_HoaDon.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel2
        '
        Me.XrLabel2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.ForeColor = System.Drawing.Color.Black
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(452.689!, 265.2917!)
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
        Me.TEL_KHACHHANG.LocationFloat = New DevExpress.Utils.PointFloat(532.689!, 265.2917!)
        Me.TEL_KHACHHANG.Name = "TEL_KHACHHANG"
        Me.TEL_KHACHHANG.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.TEL_KHACHHANG.SizeF = New System.Drawing.SizeF(222.0071!, 22.0!)
        Me.TEL_KHACHHANG.StylePriority.UseFont = False
        Me.TEL_KHACHHANG.StylePriority.UseForeColor = False
        Me.TEL_KHACHHANG.StylePriority.UseTextAlignment = False
        Me.TEL_KHACHHANG.Text = " "
        Me.TEL_KHACHHANG.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.TEL_KHACHHANG.WordWrap = False
        '
        'Lbl_MST_NguoiMua
        '
        Me.Lbl_MST_NguoiMua.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MST_NguoiMua.ForeColor = System.Drawing.Color.Black
        Me.Lbl_MST_NguoiMua.LocationFloat = New DevExpress.Utils.PointFloat(4.3748!, 265.2917!)
        Me.Lbl_MST_NguoiMua.Name = "Lbl_MST_NguoiMua"
        Me.Lbl_MST_NguoiMua.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_MST_NguoiMua.SizeF = New System.Drawing.SizeF(102.0!, 22.0!)
        Me.Lbl_MST_NguoiMua.StylePriority.UseFont = False
        Me.Lbl_MST_NguoiMua.StylePriority.UseForeColor = False
        Me.Lbl_MST_NguoiMua.StylePriority.UseTextAlignment = False
        Me.Lbl_MST_NguoiMua.Text = "Mã số thuế:"
        Me.Lbl_MST_NguoiMua.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_MST_NguoiMua.WordWrap = False
        '
        'TEN_NGUOIMUA
        '
        Me.TEN_NGUOIMUA.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEN_NGUOIMUA.ForeColor = System.Drawing.Color.Black
        Me.TEN_NGUOIMUA.LocationFloat = New DevExpress.Utils.PointFloat(136.3748!, 215.2917!)
        Me.TEN_NGUOIMUA.Name = "TEN_NGUOIMUA"
        Me.TEN_NGUOIMUA.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 5, 0, 0, 100.0!)
        Me.TEN_NGUOIMUA.SizeF = New System.Drawing.SizeF(317.834!, 22.0!)
        Me.TEN_NGUOIMUA.StylePriority.UseFont = False
        Me.TEN_NGUOIMUA.StylePriority.UseForeColor = False
        Me.TEN_NGUOIMUA.StylePriority.UsePadding = False
        Me.TEN_NGUOIMUA.StylePriority.UseTextAlignment = False
        Me.TEN_NGUOIMUA.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine3
        '
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(1.374802!, 205.2917!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(757.6252!, 6.000015!)
        '
        'XrLabel31
        '
        Me.XrLabel31.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel31.ForeColor = System.Drawing.Color.Black
        Me.XrLabel31.LocationFloat = New DevExpress.Utils.PointFloat(4.3748!, 215.2917!)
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
        Me.DIACHI_KHACHHANG.LocationFloat = New DevExpress.Utils.PointFloat(63.3748!, 290.2917!)
        Me.DIACHI_KHACHHANG.Multiline = True
        Me.DIACHI_KHACHHANG.Name = "DIACHI_KHACHHANG"
        Me.DIACHI_KHACHHANG.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 100.0!)
        Me.DIACHI_KHACHHANG.SizeF = New System.Drawing.SizeF(694.6253!, 22.0!)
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
        Me.XrLabel43.LocationFloat = New DevExpress.Utils.PointFloat(4.3748!, 315.2917!)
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
        Me.MST_KHACHHANG.LocationFloat = New DevExpress.Utils.PointFloat(105.3748!, 265.2917!)
        Me.MST_KHACHHANG.Name = "MST_KHACHHANG"
        Me.MST_KHACHHANG.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.MST_KHACHHANG.SizeF = New System.Drawing.SizeF(134.5835!, 22.00002!)
        Me.MST_KHACHHANG.StylePriority.UseFont = False
        Me.MST_KHACHHANG.StylePriority.UseForeColor = False
        Me.MST_KHACHHANG.StylePriority.UseTextAlignment = False
        Me.MST_KHACHHANG.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel38
        '
        Me.XrLabel38.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel38.ForeColor = System.Drawing.Color.Black
        Me.XrLabel38.LocationFloat = New DevExpress.Utils.PointFloat(4.3748!, 240.2917!)
        Me.XrLabel38.Name = "XrLabel38"
        Me.XrLabel38.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel38.SizeF = New System.Drawing.SizeF(112.0!, 22.0!)
        Me.XrLabel38.StylePriority.UseFont = False
        Me.XrLabel38.StylePriority.UseForeColor = False
        Me.XrLabel38.StylePriority.UseTextAlignment = False
        Me.XrLabel38.Text = "Tên người mua:"
        Me.XrLabel38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel38.WordWrap = False
        '
        'TEN_KHACHHANG
        '
        Me.TEN_KHACHHANG.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEN_KHACHHANG.ForeColor = System.Drawing.Color.Black
        Me.TEN_KHACHHANG.LocationFloat = New DevExpress.Utils.PointFloat(115.3748!, 240.2917!)
        Me.TEN_KHACHHANG.Name = "TEN_KHACHHANG"
        Me.TEN_KHACHHANG.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TEN_KHACHHANG.SizeF = New System.Drawing.SizeF(643.6252!, 22.0!)
        Me.TEN_KHACHHANG.StylePriority.UseFont = False
        Me.TEN_KHACHHANG.StylePriority.UseForeColor = False
        Me.TEN_KHACHHANG.StylePriority.UsePadding = False
        Me.TEN_KHACHHANG.StylePriority.UseTextAlignment = False
        Me.TEN_KHACHHANG.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel36
        '
        Me.XrLabel36.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
