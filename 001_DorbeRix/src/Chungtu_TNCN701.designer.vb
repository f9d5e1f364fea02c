<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Chungtu_TNCN701
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Chungtu_TNCN701))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.Txt_Ma_TraCuu = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_TraCuu = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Tit_BQ_Footer = New DevExpress.XtraReports.UI.XRLabel()
        Me.DataSet11 = New DorbeRix.DataSet_HoaDon()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.Lbl_Key_CKSo_CTy = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Title_Sign_NguoiBan = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_Sign = New DevExpress.XtraReports.UI.XRLabel()
        Me.Img_Sign = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.Lbl_Key_CKSo_CQT = New DevExpress.XtraReports.UI.XRLabel()
        Me.Img_Sign_CQT = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.Lbl_Title_Sign_CQT = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_Sign_CQT = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Title_CQT = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_NoiDung_UyQuyenQT = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_DenThang = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel31 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_TuThien = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_Tel_KhachHang = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_QuocTich = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Title_ThayTheHD = New DevExpress.XtraReports.UI.XRLabel()
        Me.Gach_Cheo1 = New DevExpress.XtraReports.UI.XRLine()
        Me.Gach_Cheo2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel82 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel81 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_Ngay_HD = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_Thue_DaKhauTru = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel78 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel77 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_Tong_TinhThue = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel75 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel74 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_ThuNhap_Phai_KhauTru = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel72 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel71 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_Nam = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel69 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel68 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel67 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel66 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_TuThang = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel64 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel63 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_BHiem_BatBuoc = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel60 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_Khoan_ThuNhap = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel58 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel57 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel56 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel55 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_CCCD = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel49 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_Khong_CuTru = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_CuTru = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel45 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel44 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel43 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel42 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel40 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel38 = New DevExpress.XtraReports.UI.XRLabel()
        Me.MST_NT_11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.MST_NT_12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.MST_NT_2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.MST_NT_10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.MST_NT_9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.MST_NT_8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.MST_NT_7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.MST_NT_4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.MST_NT_5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.MST_NT_0 = New DevExpress.XtraReports.UI.XRLabel()
        Me.MST_NT_1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.MST_NT_6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.MST_NT_3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.MST_9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Gach_MST = New DevExpress.XtraReports.UI.XRLabel()
        Me.MST_7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.MST_8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.MST_12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.MST_11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.MST_10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.MST_2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.MST_1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.MST_0 = New DevExpress.XtraReports.UI.XRLabel()
        Me.MST_3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.MST_6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.MST_5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.MST_4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TEN_CONGTY2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.KyHieu_HoaDon = New DevExpress.XtraReports.UI.XRLabel()
        Me.So_HoaDon = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel41 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Mau_HoaDon2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Mau_HoaDon = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_So_BienBan = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Diachi_CTy = New DevExpress.XtraReports.UI.XRLabel()
        Me.TEL_CONGTY = New DevExpress.XtraReports.UI.XRLabel()
        Me.DIACHI_CONGTY = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TEN_HOADON = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Title_DocLap = New DevExpress.XtraReports.UI.XRLabel()
        Me.DIACHI_KHACHHANG = New DevExpress.XtraReports.UI.XRLabel()
        Me.TEN_KHACHHANG = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel36 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Title_MST_E = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel61 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Detail.HeightF = 0.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.StylePriority.UseFont = False
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 34.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.BottomMargin.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Ma_TraCuu, Me.Lbl_TraCuu, Me.Lbl_Tit_BQ_Footer})
        Me.BottomMargin.HeightF = 51.45836!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.StylePriority.UseBorders = False
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Txt_Ma_TraCuu
        '
        Me.Txt_Ma_TraCuu.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ma_TraCuu.ForeColor = System.Drawing.Color.Black
        Me.Txt_Ma_TraCuu.LocationFloat = New DevExpress.Utils.PointFloat(302.9204!, 13.00002!)
        Me.Txt_Ma_TraCuu.Multiline = True
        Me.Txt_Ma_TraCuu.Name = "Txt_Ma_TraCuu"
        Me.Txt_Ma_TraCuu.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Ma_TraCuu.SizeF = New System.Drawing.SizeF(133.6667!, 12.99998!)
        Me.Txt_Ma_TraCuu.StylePriority.UseFont = False
        Me.Txt_Ma_TraCuu.StylePriority.UseForeColor = False
        Me.Txt_Ma_TraCuu.StylePriority.UseTextAlignment = False
        Me.Txt_Ma_TraCuu.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_Ma_TraCuu.Visible = False
        '
        'Lbl_TraCuu
        '
        Me.Lbl_TraCuu.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_TraCuu.ForeColor = System.Drawing.Color.Black
        Me.Lbl_TraCuu.LocationFloat = New DevExpress.Utils.PointFloat(3.253998!, 13.00002!)
        Me.Lbl_TraCuu.Multiline = True
        Me.Lbl_TraCuu.Name = "Lbl_TraCuu"
        Me.Lbl_TraCuu.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_TraCuu.SizeF = New System.Drawing.SizeF(299.6664!, 12.99998!)
        Me.Lbl_TraCuu.StylePriority.UseFont = False
        Me.Lbl_TraCuu.StylePriority.UseForeColor = False
        Me.Lbl_TraCuu.StylePriority.UseTextAlignment = False
        Me.Lbl_TraCuu.Text = "- Tra cứu chứng từ tại Https://tracuu.example - mã tra cứu: "
        Me.Lbl_TraCuu.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_TraCuu.Visible = False
        '
        'Lbl_Tit_BQ_Footer
        '
        Me.Lbl_Tit_BQ_Footer.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tit_BQ_Footer.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Tit_BQ_Footer.LocationFloat = New DevExpress.Utils.PointFloat(3.253998!, 2.000001!)
        Me.Lbl_Tit_BQ_Footer.Multiline = True
        Me.Lbl_Tit_BQ_Footer.Name = "Lbl_Tit_BQ_Footer"
        Me.Lbl_Tit_BQ_Footer.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Tit_BQ_Footer.SizeF = New System.Drawing.SizeF(752.492!, 12.99998!)
        Me.Lbl_Tit_BQ_Footer.StylePriority.UseFont = False
        Me.Lbl_Tit_BQ_Footer.StylePriority.UseForeColor = False
        Me.Lbl_Tit_BQ_Footer.Text = "- Giải pháp Hóa đơn, chứng từ điện tử Nhà cung cấp Mẫu " & _
    "- MST : 0100000000 - Hotline : 0900 000 000 - https://vendor.example"
        '
        'DataSet11
        '
        Me.DataSet11.DataSetName = "DataSet_Hoadon"
        Me.DataSet11.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportHeader
        '
        Me.ReportHeader.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.ReportHeader.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.ReportHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReportHeader.HeightF = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.StylePriority.UseBorderDashStyle = False
        Me.ReportHeader.StylePriority.UseBorders = False
        Me.ReportHeader.StylePriority.UseFont = False
        '
        'PageHeader
        '
        Me.PageHeader.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.PageHeader.HeightF = 0.0!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.StylePriority.UseBorders = False
        Me.PageHeader.StylePriority.UseTextAlignment = False
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Lbl_Key_CKSo_CTy
        '
        Me.Lbl_Key_CKSo_CTy.BorderColor = System.Drawing.Color.Red
        Me.Lbl_Key_CKSo_CTy.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Lbl_Key_CKSo_CTy.BorderWidth = 0
        Me.Lbl_Key_CKSo_CTy.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Key_CKSo_CTy.ForeColor = System.Drawing.Color.Red
        Me.Lbl_Key_CKSo_CTy.LocationFloat = New DevExpress.Utils.PointFloat(225.8141!, 775.7502!)
        Me.Lbl_Key_CKSo_CTy.Multiline = True
        Me.Lbl_Key_CKSo_CTy.Name = "Lbl_Key_CKSo_CTy"
        Me.Lbl_Key_CKSo_CTy.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Key_CKSo_CTy.SizeF = New System.Drawing.SizeF(77.10623!, 24.04156!)
        Me.Lbl_Key_CKSo_CTy.StylePriority.UseBorderColor = False
        Me.Lbl_Key_CKSo_CTy.StylePriority.UseBorders = False
        Me.Lbl_Key_CKSo_CTy.StylePriority.UseBorderWidth = False
        Me.Lbl_Key_CKSo_CTy.StylePriority.UseFont = False
        Me.Lbl_Key_CKSo_CTy.StylePriority.UseForeColor = False
        Me.Lbl_Key_CKSo_CTy.StylePriority.UseTextAlignment = False
        Me.Lbl_Key_CKSo_CTy.Text = "Key_CKSo"
        Me.Lbl_Key_CKSo_CTy.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_Key_CKSo_CTy.Visible = False
        '
        'Lbl_Title_Sign_NguoiBan
        '
        Me.Lbl_Title_Sign_NguoiBan.BorderWidth = 0
        Me.Lbl_Title_Sign_NguoiBan.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title_Sign_NguoiBan.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Title_Sign_NguoiBan.LocationFloat = New DevExpress.Utils.PointFloat(380.1733!, 842.625!)
        Me.Lbl_Title_Sign_NguoiBan.Name = "Lbl_Title_Sign_NguoiBan"
        Me.Lbl_Title_Sign_NguoiBan.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Title_Sign_NguoiBan.SizeF = New System.Drawing.SizeF(360.8266!, 16.75002!)
        Me.Lbl_Title_Sign_NguoiBan.StylePriority.UseBorderWidth = False
        Me.Lbl_Title_Sign_NguoiBan.StylePriority.UseFont = False
        Me.Lbl_Title_Sign_NguoiBan.StylePriority.UseForeColor = False
        Me.Lbl_Title_Sign_NguoiBan.StylePriority.UseTextAlignment = False
        Me.Lbl_Title_Sign_NguoiBan.Text = "(Chữ ký điện tử, chữ ký số)"
        Me.Lbl_Title_Sign_NguoiBan.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Txt_Sign
        '
        Me.Txt_Sign.BorderColor = System.Drawing.Color.Red
        Me.Txt_Sign.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Txt_Sign.BorderWidth = 1
        Me.Txt_Sign.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sign.ForeColor = System.Drawing.Color.Red
        Me.Txt_Sign.LocationFloat = New DevExpress.Utils.PointFloat(407.7384!, 870.2968!)
        Me.Txt_Sign.Multiline = True
        Me.Txt_Sign.Name = "Txt_Sign"
        Me.Txt_Sign.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Sign.SizeF = New System.Drawing.SizeF(323.2617!, 24.04156!)
        Me.Txt_Sign.StylePriority.UseBorderColor = False
        Me.Txt_Sign.StylePriority.UseBorders = False
        Me.Txt_Sign.StylePriority.UseBorderWidth = False
        Me.Txt_Sign.StylePriority.UseFont = False
        Me.Txt_Sign.StylePriority.UseForeColor = False
        Me.Txt_Sign.StylePriority.UseTextAlignment = False
        Me.Txt_Sign.Text = "Ký bởi : Nhà cung cấp Mẫu "
        Me.Txt_Sign.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_Sign.Visible = False
        '
        'Img_Sign
        '
        Me.Img_Sign.BorderWidth = 0
        Me.Img_Sign.Image = CType(resources.GetObject("Img_Sign.Image"), System.Drawing.Image)
        Me.Img_Sign.LocationFloat = New DevExpress.Utils.PointFloat(410.4506!, 872.2967!)
        Me.Img_Sign.Name = "Img_Sign"
        Me.Img_Sign.SizeF = New System.Drawing.SizeF(47.0!, 30.04156!)
        Me.Img_Sign.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        Me.Img_Sign.StylePriority.UseBorderWidth = False
        Me.Img_Sign.Visible = False
        '
        'GroupHeader1
        '
        Me.GroupHeader1.HeightF = 0.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupHeader2
        '
        Me.GroupHeader2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.GroupHeader2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Lbl_Key_CKSo_CQT, Me.Img_Sign_CQT, Me.Lbl_Title_Sign_CQT, Me.Txt_Sign_CQT, Me.Lbl_Title_CQT, Me.Txt_NoiDung_UyQuyenQT, Me.Txt_DenThang, Me.XrLabel31, Me.XrLabel30, Me.Txt_TuThien, Me.XrLabel28, Me.XrLabel25, Me.XrLabel27, Me.XrLabel26, Me.Txt_Tel_KhachHang, Me.XrLabel24, Me.XrLabel23, Me.Txt_QuocTich, Me.Lbl_Title_ThayTheHD, Me.Gach_Cheo1, Me.Gach_Cheo2, Me.XrLabel82, Me.XrLabel81, Me.Txt_Ngay_HD, Me.Txt_Thue_DaKhauTru, Me.XrLabel78, Me.XrLabel77, Me.Txt_Tong_TinhThue, Me.XrLabel75, Me.XrLabel74, Me.Txt_ThuNhap_Phai_KhauTru, Me.XrLabel72, Me.XrLabel71, Me.Txt_Nam, Me.XrLabel69, Me.XrLabel68, Me.XrLabel67, Me.XrLabel66, Me.Txt_TuThang, Me.XrLabel64, Me.XrLabel63, Me.Txt_BHiem_BatBuoc, Me.XrLabel60, Me.Txt_Khoan_ThuNhap, Me.XrLabel58, Me.XrLabel57, Me.XrLabel56, Me.XrLabel55, Me.Txt_CCCD, Me.XrLabel49, Me.XrLabel2, Me.Txt_Khong_CuTru, Me.Txt_CuTru, Me.XrLabel45, Me.XrLabel44, Me.XrLabel43, Me.XrLabel42, Me.XrLabel40, Me.XrLabel38, Me.MST_NT_11, Me.MST_NT_12, Me.MST_NT_2, Me.MST_NT_10, Me.MST_NT_9, Me.MST_NT_8, Me.MST_NT_7, Me.MST_NT_4, Me.MST_NT_5, Me.XrLabel21, Me.XrLabel22, Me.MST_NT_0, Me.MST_NT_1, Me.MST_NT_6, Me.MST_NT_3, Me.XrLabel20, Me.XrLabel19, Me.XrLabel18, Me.XrLabel15, Me.XrLabel14, Me.XrLabel12, Me.MST_9, Me.Lbl_Gach_MST, Me.MST_7, Me.MST_8, Me.MST_12, Me.MST_11, Me.MST_10, Me.MST_2, Me.MST_1, Me.MST_0, Me.MST_3, Me.MST_6, Me.MST_5, Me.MST_4, Me.XrLabel11, Me.XrLabel8, Me.TEN_CONGTY2, Me.XrLabel3, Me.XrLabel10, Me.KyHieu_HoaDon, Me.So_HoaDon, Me.XrLabel41, Me.XrLabel17, Me.Lbl_Mau_HoaDon2, Me.XrLabel6, Me.XrLabel7, Me.Mau_HoaDon, Me.XrLine1, Me.XrLabel9, Me.XrLabel4, Me.Txt_So_BienBan, Me.XrLabel5, Me.XrLabel16, Me.Lbl_Diachi_CTy, Me.TEL_CONGTY, Me.DIACHI_CONGTY, Me.XrLabel13, Me.XrLabel1, Me.TEN_HOADON, Me.Lbl_Title_DocLap, Me.DIACHI_KHACHHANG, Me.TEN_KHACHHANG, Me.XrLabel36, Me.Lbl_Title_MST_E, Me.XrLabel61, Me.Lbl_Title_Sign_NguoiBan, Me.Txt_Sign, Me.Lbl_Key_CKSo_CTy, Me.Img_Sign})
        Me.GroupHeader2.HeightF = 1009.75!
        Me.GroupHeader2.Level = 1
        Me.GroupHeader2.Name = "GroupHeader2"
        Me.GroupHeader2.StylePriority.UseBorderDashStyle = False
        Me.GroupHeader2.StylePriority.UseBorders = False
        '
        'Lbl_Key_CKSo_CQT
        '
        Me.Lbl_Key_CKSo_CQT.BorderColor = System.Drawing.Color.Red
        Me.Lbl_Key_CKSo_CQT.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Lbl_Key_CKSo_CQT.BorderWidth = 0
        Me.Lbl_Key_CKSo_CQT.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Key_CKSo_CQT.ForeColor = System.Drawing.Color.Red
        Me.Lbl_Key_CKSo_CQT.LocationFloat = New DevExpress.Utils.PointFloat(9.61163!, 775.7502!)
        Me.Lbl_Key_CKSo_CQT.Multiline = True
        Me.Lbl_Key_CKSo_CQT.Name = "Lbl_Key_CKSo_CQT"
        Me.Lbl_Key_CKSo_CQT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Key_CKSo_CQT.SizeF = New System.Drawing.SizeF(149.7322!, 24.0415!)
        Me.Lbl_Key_CKSo_CQT.StylePriority.UseBorderColor = False
        Me.Lbl_Key_CKSo_CQT.StylePriority.UseBorders = False
        Me.Lbl_Key_CKSo_CQT.StylePriority.UseBorderWidth = False
        Me.Lbl_Key_CKSo_CQT.StylePriority.UseFont = False
        Me.Lbl_Key_CKSo_CQT.StylePriority.UseForeColor = False
        Me.Lbl_Key_CKSo_CQT.StylePriority.UseTextAlignment = False
        Me.Lbl_Key_CKSo_CQT.Text = "Key_CKSo_CQT"
        Me.Lbl_Key_CKSo_CQT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_Key_CKSo_CQT.Visible = False
        '
        'Img_Sign_CQT
        '
        Me.Img_Sign_CQT.BorderWidth = 0
        Me.Img_Sign_CQT.Image = CType(resources.GetObject("Img_Sign_CQT.Image"), System.Drawing.Image)
        Me.Img_Sign_CQT.LocationFloat = New DevExpress.Utils.PointFloat(71.45116!, 872.2967!)
        Me.Img_Sign_CQT.Name = "Img_Sign_CQT"
        Me.Img_Sign_CQT.SizeF = New System.Drawing.SizeF(47.0!, 30.04156!)
        Me.Img_Sign_CQT.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        Me.Img_Sign_CQT.StylePriority.UseBorderWidth = False
        Me.Img_Sign_CQT.Visible = False
        '
        'Lbl_Title_Sign_CQT
        '
        Me.Lbl_Title_Sign_CQT.BorderWidth = 0
        Me.Lbl_Title_Sign_CQT.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title_Sign_CQT.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Title_Sign_CQT.LocationFloat = New DevExpress.Utils.PointFloat(70.99369!, 824.4584!)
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
        'Txt_Sign_CQT
        '
        Me.Txt_Sign_CQT.BorderColor = System.Drawing.Color.Red
        Me.Txt_Sign_CQT.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Txt_Sign_CQT.BorderWidth = 1
        Me.Txt_Sign_CQT.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sign_CQT.ForeColor = System.Drawing.Color.Red
        Me.Txt_Sign_CQT.LocationFloat = New DevExpress.Utils.PointFloat(66.73889!, 870.2968!)
        Me.Txt_Sign_CQT.Multiline = True
        Me.Txt_Sign_CQT.Name = "Txt_Sign_CQT"
        Me.Txt_Sign_CQT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Sign_CQT.SizeF = New System.Drawing.SizeF(193.8625!, 24.04156!)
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
        Me.Lbl_Title_CQT.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title_CQT.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Title_CQT.LocationFloat = New DevExpress.Utils.PointFloat(70.99369!, 803.2084!)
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
        'Txt_NoiDung_UyQuyenQT
        '
        Me.Txt_NoiDung_UyQuyenQT.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Txt_NoiDung_UyQuyenQT.BorderWidth = 0
        Me.Txt_NoiDung_UyQuyenQT.Font = New System.Drawing.Font("Times New Roman", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_NoiDung_UyQuyenQT.ForeColor = System.Drawing.Color.Navy
        Me.Txt_NoiDung_UyQuyenQT.LocationFloat = New DevExpress.Utils.PointFloat(3.254!, 972.3333!)
        Me.Txt_NoiDung_UyQuyenQT.Multiline = True
        Me.Txt_NoiDung_UyQuyenQT.Name = "Txt_NoiDung_UyQuyenQT"
        Me.Txt_NoiDung_UyQuyenQT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_NoiDung_UyQuyenQT.SizeF = New System.Drawing.SizeF(750.4921!, 18.0!)
        Me.Txt_NoiDung_UyQuyenQT.StylePriority.UseBorders = False
        Me.Txt_NoiDung_UyQuyenQT.StylePriority.UseBorderWidth = False
        Me.Txt_NoiDung_UyQuyenQT.StylePriority.UseFont = False
        Me.Txt_NoiDung_UyQuyenQT.StylePriority.UseForeColor = False
        Me.Txt_NoiDung_UyQuyenQT.StylePriority.UseTextAlignment = False
        Me.Txt_NoiDung_UyQuyenQT.Text = "Công ty ... đã quyết toán thuế TNCN thay cho Ông/Bà .... (theo ủy quyền) tại dòng" & _
    " ... của Phụ lục Bảng kê 05-1/BK-TNCN"
        Me.Txt_NoiDung_UyQuyenQT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_NoiDung_UyQuyenQT.Visible = False
        '
        'Txt_DenThang
        '
        Me.Txt_DenThang.AutoWidth = True
        Me.Txt_DenThang.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_DenThang.ForeColor = System.Drawing.Color.Black
        Me.Txt_DenThang.LocationFloat = New DevExpress.Utils.PointFloat(604.0727!, 649.5421!)
        Me.Txt_DenThang.Name = "Txt_DenThang"
        Me.Txt_DenThang.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_DenThang.SizeF = New System.Drawing.SizeF(26.15137!, 20.0!)
        Me.Txt_DenThang.StylePriority.UseFont = False
        Me.Txt_DenThang.StylePriority.UseForeColor = False
        Me.Txt_DenThang.StylePriority.UseTextAlignment = False
        Me.Txt_DenThang.Text = " 12"
        Me.Txt_DenThang.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_DenThang.WordWrap = False
        '
        'XrLabel31
        '
        Me.XrLabel31.AutoWidth = True
        Me.XrLabel31.Font = New System.Drawing.Font("Times New Roman", 10.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel31.ForeColor = System.Drawing.Color.Black
        Me.XrLabel31.LocationFloat = New DevExpress.Utils.PointFloat(551.1436!, 649.5421!)
        Me.XrLabel31.Name = "XrLabel31"
        Me.XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel31.SizeF = New System.Drawing.SizeF(55.40344!, 20.0!)
        Me.XrLabel31.StylePriority.UseFont = False
        Me.XrLabel31.StylePriority.UseForeColor = False
        Me.XrLabel31.StylePriority.UseTextAlignment = False
        Me.XrLabel31.Text = "(month):"
        Me.XrLabel31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel31.WordWrap = False
        '
        'XrLabel30
        '
        Me.XrLabel30.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel30.ForeColor = System.Drawing.Color.Black
        Me.XrLabel30.LocationFloat = New DevExpress.Utils.PointFloat(486.3823!, 649.5421!)
        Me.XrLabel30.Multiline = True
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel30.SizeF = New System.Drawing.SizeF(65.58273!, 20.00006!)
        Me.XrLabel30.StylePriority.UseFont = False
        Me.XrLabel30.StylePriority.UseForeColor = False
        Me.XrLabel30.StylePriority.UseTextAlignment = False
        Me.XrLabel30.Text = "đến tháng"
        Me.XrLabel30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel30.WordWrap = False
        '
        'Txt_TuThien
        '
        Me.Txt_TuThien.AutoWidth = True
        Me.Txt_TuThien.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_TuThien.ForeColor = System.Drawing.Color.Black
        Me.Txt_TuThien.LocationFloat = New DevExpress.Utils.PointFloat(634.4028!, 627.5422!)
        Me.Txt_TuThien.Name = "Txt_TuThien"
        Me.Txt_TuThien.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_TuThien.SizeF = New System.Drawing.SizeF(122.5973!, 20.0!)
        Me.Txt_TuThien.StylePriority.UseFont = False
        Me.Txt_TuThien.StylePriority.UseForeColor = False
        Me.Txt_TuThien.StylePriority.UseTextAlignment = False
        Me.Txt_TuThien.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_TuThien.WordWrap = False
        '
        'XrLabel28
        '
        Me.XrLabel28.AutoWidth = True
        Me.XrLabel28.Font = New System.Drawing.Font("Times New Roman", 10.5!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel28.ForeColor = System.Drawing.Color.Black
        Me.XrLabel28.LocationFloat = New DevExpress.Utils.PointFloat(310.6318!, 627.5422!)
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel28.SizeF = New System.Drawing.SizeF(328.8572!, 20.0!)
        Me.XrLabel28.StylePriority.UseFont = False
        Me.XrLabel28.StylePriority.UseForeColor = False
        Me.XrLabel28.StylePriority.UseTextAlignment = False
        Me.XrLabel28.Text = "(Charitable, humanitarian, educational contributions):"
        Me.XrLabel28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel28.WordWrap = False
        '
        'XrLabel25
        '
        Me.XrLabel25.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel25.ForeColor = System.Drawing.Color.Black
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(3.999996!, 627.5421!)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(313.6845!, 20.00006!)
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.StylePriority.UseForeColor = False
        Me.XrLabel25.StylePriority.UseTextAlignment = False
        Me.XrLabel25.Text = "[15] Khoản đóng từ thiện, nhân đạo, khuyến học"
        Me.XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel25.WordWrap = False
        '
        'XrLabel27
        '
        Me.XrLabel27.AutoWidth = True
        Me.XrLabel27.Font = New System.Drawing.Font("Times New Roman", 10.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel27.ForeColor = System.Drawing.Color.Black
        Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(35.61101!, 528.3126!)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel27.SizeF = New System.Drawing.SizeF(327.3125!, 20.00012!)
        Me.XrLabel27.StylePriority.UseFont = False
        Me.XrLabel27.StylePriority.UseForeColor = False
        Me.XrLabel27.StylePriority.UseTextAlignment = False
        Me.XrLabel27.Text = "(Trong trường hợp chưa đăng ký mã số thuế )"
        Me.XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel27.WordWrap = False
        '
        'XrLabel26
        '
        Me.XrLabel26.AutoWidth = True
        Me.XrLabel26.Font = New System.Drawing.Font("Times New Roman", 10.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel26.ForeColor = System.Drawing.Color.Black
        Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(387.2745!, 508.3126!)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.SizeF = New System.Drawing.SizeF(260.0!, 20.00006!)
        Me.XrLabel26.StylePriority.UseFont = False
        Me.XrLabel26.StylePriority.UseForeColor = False
        Me.XrLabel26.StylePriority.UseTextAlignment = False
        Me.XrLabel26.Text = "(Personal identification, passport Number):"

        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
