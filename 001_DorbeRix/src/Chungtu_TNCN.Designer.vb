<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Chungtu_TNCN
    Inherits DevExpress.XtraReports.UI.XtraReport

    ' NOTE: The following procedure is required by the Report Designer
    ' It can be modified using the Report Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Chungtu_TNCN))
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
        Me.Lbl_19_1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_Tien_Conlai = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_19_English = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_19 = New DevExpress.XtraReports.UI.XRLabel()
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
        Me.Txt_ThuNhap_KhauTru = New DevExpress.XtraReports.UI.XRLabel()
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
        Me.XrLabel54 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_NgayCap_CCCD = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_NoiCap_CCCD = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel51 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_CCCD = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel49 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel48 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel()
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
        Me.Lbl_Gach_MST_NT = New DevExpress.XtraReports.UI.XRLabel()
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
        Me.TEN_CONGTY = New DevExpress.XtraReports.UI.XRLabel()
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
        Me.Detail.HeightF = 0!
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
        Me.BottomMargin.HeightF = 65.0!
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
        Me.Lbl_TraCuu.Text = "- Tra cứu chứng từ tại Https://hoadondientu.example - mã tra cứu: "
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
        Me.Lbl_Tit_BQ_Footer.Text = "- Giải pháp Hóa đơn, chứng từ điện tử Công ty Contoso -" & _
            " MST : 0000000000 - Hotline : 0900 000 000 - https://contoso.example"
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
        Me.ReportHeader.HeightF = 0!
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.StylePriority.UseBorderDashStyle = False
        Me.ReportHeader.StylePriority.UseBorders = False
        Me.ReportHeader.StylePriority.UseFont = False
        '
        'PageHeader
        '
        Me.PageHeader.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.PageHeader.HeightF = 0!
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
        Me.Lbl_Key_CKSo_CTy.LocationFloat = New DevExpress.Utils.PointFloat(26.90431!, 799.7917!)
        Me.Lbl_Key_CKSo_CTy.Multiline = True
        Me.Lbl_Key_CKSo_CTy.Name = "Lbl_Key_CKSo_CTy"
        Me.Lbl_Key_CKSo_CTy.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Key_CKSo_CTy.SizeF = New System.Drawing.SizeF(241.0481!, 24.04156!)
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
        Me.Txt_Sign.Text = "Ký bởi : Công ty Contoso "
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
        Me.GroupHeader1.HeightF = 0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupHeader2
        '
        Me.GroupHeader2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.GroupHeader2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Lbl_19_1, Me.Txt_Tien_Conlai, Me.Lbl_19_English, Me.Lbl_19, Me.Txt_QuocTich, Me.Lbl_Title_ThayTheHD, Me.Gach_Cheo1, Me.Gach_Cheo2, Me.XrLabel82, Me.XrLabel81, Me.Txt_Ngay_HD, Me.Txt_Thue_DaKhauTru, Me.XrLabel78, Me.XrLabel77, Me.Txt_Tong_TinhThue, Me.XrLabel75, Me.XrLabel74, Me.Txt_ThuNhap_KhauTru, Me.XrLabel72, Me.XrLabel71, Me.Txt_Nam, Me.XrLabel69, Me.XrLabel68, Me.XrLabel67, Me.XrLabel66, Me.Txt_TuThang, Me.XrLabel64, Me.XrLabel63, Me.Txt_BHiem_BatBuoc, Me.XrLabel60, Me.Txt_Khoan_ThuNhap, Me.XrLabel58, Me.XrLabel57, Me.XrLabel56, Me.XrLabel55, Me.XrLabel54, Me.Txt_NgayCap_CCCD, Me.Txt_NoiCap_CCCD, Me.XrLabel51, Me.Txt_CCCD, Me.XrLabel49, Me.XrLabel48, Me.XrLabel34, Me.XrLabel2, Me.Txt_Khong_CuTru, Me.Txt_CuTru, Me.XrLabel45, Me.XrLabel44, Me.XrLabel43, Me.XrLabel42, Me.XrLabel40, Me.XrLabel38, Me.MST_NT_11, Me.MST_NT_12, Me.MST_NT_2, Me.MST_NT_10, Me.Lbl_Gach_MST_NT, Me.MST_NT_9, Me.MST_NT_8, Me.MST_NT_7, Me.MST_NT_4, Me.MST_NT_5, Me.XrLabel21, Me.XrLabel22, Me.MST_NT_0, Me.MST_NT_1, Me.MST_NT_6, Me.MST_NT_3, Me.XrLabel20, Me.XrLabel19, Me.XrLabel18, Me.XrLabel15, Me.XrLabel14, Me.XrLabel12, Me.MST_9, Me.Lbl_Gach_MST, Me.MST_7, Me.MST_8, Me.MST_12, Me.MST_11, Me.MST_10, Me.MST_2, Me.MST_1, Me.MST_0, Me.MST_3, Me.MST_6, Me.MST_5, Me.MST_4, Me.XrLabel11, Me.XrLabel8, Me.TEN_CONGTY2, Me.XrLabel3, Me.XrLabel10, Me.KyHieu_HoaDon, Me.So_HoaDon, Me.XrLabel41, Me.XrLabel17, Me.Lbl_Mau_HoaDon2, Me.XrLabel6, Me.XrLabel7, Me.Mau_HoaDon, Me.XrLine1, Me.XrLabel9, Me.XrLabel4, Me.Txt_So_BienBan, Me.XrLabel5, Me.XrLabel16, Me.Lbl_Diachi_CTy, Me.TEN_CONGTY, Me.TEL_CONGTY, Me.DIACHI_CONGTY, Me.XrLabel13, Me.XrLabel1, Me.TEN_HOADON, Me.Lbl_Title_DocLap, Me.DIACHI_KHACHHANG, Me.TEN_KHACHHANG, Me.XrLabel36, Me.Lbl_Title_MST_E, Me.XrLabel61, Me.Lbl_Title_Sign_NguoiBan, Me.Txt_Sign, Me.Lbl_Key_CKSo_CTy, Me.Img_Sign})
        Me.GroupHeader2.HeightF = 944.125!
        Me.GroupHeader2.Level = 1
        Me.GroupHeader2.Name = "GroupHeader2"
        Me.GroupHeader2.StylePriority.UseBorderDashStyle = False
        Me.GroupHeader2.StylePriority.UseBorders = False
        '
        'Lbl_19_1
        '
        Me.Lbl_19_1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_19_1.ForeColor = System.Drawing.Color.Black
        Me.Lbl_19_1.LocationFloat = New DevExpress.Utils.PointFloat(531.5552!, 747.6672!)
        Me.Lbl_19_1.Name = "Lbl_19_1"
        Me.Lbl_19_1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_19_1.SizeF = New System.Drawing.SizeF(68.46271!, 20.00006!)
        Me.Lbl_19_1.StylePriority.UseFont = False
        Me.Lbl_19_1.StylePriority.UseForeColor = False
        Me.Lbl_19_1.StylePriority.UseTextAlignment = False
        Me.Lbl_19_1.Text = "[16]-[18]:"
        Me.Lbl_19_1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_19_1.Visible = False
        Me.Lbl_19_1.WordWrap = False
        '
        'Txt_Tien_Conlai
        '
        Me.Txt_Tien_Conlai.AutoWidth = True
        Me.Txt_Tien_Conlai.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tien_Conlai.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tien_Conlai.LocationFloat = New DevExpress.Utils.PointFloat(599.0178!, 747.6672!)
        Me.Txt_Tien_Conlai.Name = "Txt_Tien_Conlai"
        Me.Txt_Tien_Conlai.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tien_Conlai.SizeF = New System.Drawing.SizeF(153.4532!, 20.0!)
        Me.Txt_Tien_Conlai.StylePriority.UseFont = False
        Me.Txt_Tien_Conlai.StylePriority.UseForeColor = False
        Me.Txt_Tien_Conlai.StylePriority.UseTextAlignment = False
        Me.Txt_Tien_Conlai.Text = " "
        Me.Txt_Tien_Conlai.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_Tien_Conlai.Visible = False
        Me.Txt_Tien_Conlai.WordWrap = False
        '
        'Lbl_19_English
        '
        Me.Lbl_19_English.AutoWidth = True
        Me.Lbl_19_English.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_19_English.ForeColor = System.Drawing.Color.Black
        Me.Lbl_19_English.LocationFloat = New DevExpress.Utils.PointFloat(260.6014!, 747.6674!)
        Me.Lbl_19_English.Name = "Lbl_19_English"
        Me.Lbl_19_English.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_19_English.SizeF = New System.Drawing.SizeF(273.0!, 20.0!)
        Me.Lbl_19_English.StylePriority.UseFont = False
        Me.Lbl_19_English.StylePriority.UseForeColor = False
        Me.Lbl_19_English.StylePriority.UseTextAlignment = False
        Me.Lbl_19_English.Text = "(Amount of income received by individual)"
        Me.Lbl_19_English.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_19_English.Visible = False
        Me.Lbl_19_English.WordWrap = False
        '
        'Lbl_19
        '
        Me.Lbl_19.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_19.ForeColor = System.Drawing.Color.Black
        Me.Lbl_19.LocationFloat = New DevExpress.Utils.PointFloat(3.999996!, 747.6672!)
        Me.Lbl_19.Name = "Lbl_19"
        Me.Lbl_19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_19.SizeF = New System.Drawing.SizeF(260.0!, 20.00006!)
        Me.Lbl_19.StylePriority.UseFont = False
        Me.Lbl_19.StylePriority.UseForeColor = False
        Me.Lbl_19.StylePriority.UseTextAlignment = False
        Me.Lbl_19.Text = "[19] Số thu nhập cá nhân còn được nhận"
        Me.Lbl_19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_19.Visible = False
        Me.Lbl_19.WordWrap = False
        '
        'Txt_QuocTich
        '
        Me.Txt_QuocTich.AutoWidth = True
        Me.Txt_QuocTich.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_QuocTich.ForeColor = System.Drawing.Color.Black
        Me.Txt_QuocTich.LocationFloat = New DevExpress.Utils.PointFloat(199.8231!, 413.3125!)
        Me.Txt_QuocTich.Name = "Txt_QuocTich"
        Me.Txt_QuocTich.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_QuocTich.SizeF = New System.Drawing.SizeF(473.8404!, 20.0!)
        Me.Txt_QuocTich.StylePriority.UseFont = False
        Me.Txt_QuocTich.StylePriority.UseForeColor = False
        Me.Txt_QuocTich.StylePriority.UseTextAlignment = False
        Me.Txt_QuocTich.Text = " "
        Me.Txt_QuocTich.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_QuocTich.WordWrap = False
        '
        'Lbl_Title_ThayTheHD
        '
        Me.Lbl_Title_ThayTheHD.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Lbl_Title_ThayTheHD.BorderWidth = 0
        Me.Lbl_Title_ThayTheHD.Font = New System.Drawing.Font("Times New Roman", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title_ThayTheHD.ForeColor = System.Drawing.Color.Navy
        Me.Lbl_Title_ThayTheHD.LocationFloat = New DevExpress.Utils.PointFloat(4.529157!, 922.125!)
        Me.Lbl_Title_ThayTheHD.Multiline = True
        Me.Lbl_Title_ThayTheHD.Name = "Lbl_Title_ThayTheHD"
        Me.Lbl_Title_ThayTheHD.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Title_ThayTheHD.SizeF = New System.Drawing.SizeF(750.4921!, 18.0!)
        Me.Lbl_Title_ThayTheHD.StylePriority.UseBorders = False
        Me.Lbl_Title_ThayTheHD.StylePriority.UseBorderWidth = False
        Me.Lbl_Title_ThayTheHD.StylePriority.UseFont = False
        Me.Lbl_Title_ThayTheHD.StylePriority.UseForeColor = False
        Me.Lbl_Title_ThayTheHD.StylePriority.UseTextAlignment = False
        Me.Lbl_Title_ThayTheHD.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_Title_ThayTheHD.Visible = False
        '
        'Gach_Cheo1
        '
        Me.Gach_Cheo1.ForeColor = System.Drawing.Color.Red
        Me.Gach_Cheo1.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Gach_Cheo1.LineWidth = 2
        Me.Gach_Cheo1.LocationFloat = New DevExpress.Utils.PointFloat(3.510497!, 4.791677!)
        Me.Gach_Cheo1.Name = "Gach_Cheo1"
        Me.Gach_Cheo1.SizeF = New System.Drawing.SizeF(753.4895!, 5.291822!)
        Me.Gach_Cheo1.StylePriority.UseForeColor = False
        Me.Gach_Cheo1.Visible = False
        '
        'Gach_Cheo2
        '
        Me.Gach_Cheo2.BorderColor = System.Drawing.Color.Black
        Me.Gach_Cheo2.ForeColor = System.Drawing.Color.Red
        Me.Gach_Cheo2.LineDirection = DevExpress.XtraReports.UI.LineDirection.Horizontal
        Me.Gach_Cheo2.LineWidth = 2
        Me.Gach_Cheo2.LocationFloat = New DevExpress.Utils.PointFloat(1.256489!, 5.791769!)
        Me.Gach_Cheo2.Name = "Gach_Cheo2"
        Me.Gach_Cheo2.SizeF = New System.Drawing.SizeF(753.4895!, 5.291691!)
        Me.Gach_Cheo2.StylePriority.UseBorderColor = False
        Me.Gach_Cheo2.StylePriority.UseForeColor = False
        Me.Gach_Cheo2.Visible = False
        '
        'XrLabel82
        '
        Me.XrLabel82.Font = New System.Drawing.Font("Times New Roman", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel82.ForeColor = System.Drawing.Color.Black
        Me.XrLabel82.LocationFloat = New DevExpress.Utils.PointFloat(380.1733!, 820.2084!)
        Me.XrLabel82.Name = "XrLabel82"
        Me.XrLabel82.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel82.SizeF = New System.Drawing.SizeF(360.8266!, 20.0!)
        Me.XrLabel82.StylePriority.UseFont = False
        Me.XrLabel82.StylePriority.UseForeColor = False
        Me.XrLabel82.StylePriority.UseTextAlignment = False
        Me.XrLabel82.Text = "(Income paying organization)"
        Me.XrLabel82.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrLabel82.WordWrap = False
        '
        'XrLabel81
        '
        Me.XrLabel81.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel81.ForeColor = System.Drawing.Color.Black
        Me.XrLabel81.LocationFloat = New DevExpress.Utils.PointFloat(380.1733!, 799.7917!)
        Me.XrLabel81.Name = "XrLabel81"
        Me.XrLabel81.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel81.SizeF = New System.Drawing.SizeF(360.8266!, 21.41669!)
        Me.XrLabel81.StylePriority.UseFont = False
        Me.XrLabel81.StylePriority.UseForeColor = False
        Me.XrLabel81.StylePriority.UseTextAlignment = False
        Me.XrLabel81.Text = "ĐẠI DIỆN TỔ CHỨC TRẢ THU NHẬP"
        Me.XrLabel81.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrLabel81.WordWrap = False
        '
        'Txt_Ngay_HD
        '
        Me.Txt_Ngay_HD.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ngay_HD.ForeColor = System.Drawing.Color.Black
        Me.Txt_Ngay_HD.LocationFloat = New DevExpress.Utils.PointFloat(380.1733!, 779.7917!)
        Me.Txt_Ngay_HD.Name = "Txt_Ngay_HD"
        Me.Txt_Ngay_HD.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Ngay_HD.SizeF = New System.Drawing.SizeF(360.8266!, 20.0!)
        Me.Txt_Ngay_HD.StylePriority.UseFont = False
        Me.Txt_Ngay_HD.StylePriority.UseForeColor = False
        Me.Txt_Ngay_HD.StylePriority.UseTextAlignment = False
        Me.Txt_Ngay_HD.Text = "Ngày (date) 29 tháng (month) 06 năm (year) 2022"
        Me.Txt_Ngay_HD.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Txt_Ngay_HD.WordWrap = False
        '
        'Txt_Thue_DaKhauTru
        '
        Me.Txt_Thue_DaKhauTru.AutoWidth = True
        Me.Txt_Thue_DaKhauTru.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Thue_DaKhauTru.ForeColor = System.Drawing.Color.Black
        Me.Txt_Thue_DaKhauTru.LocationFloat = New DevExpress.Utils.PointFloat(551.4359!, 725.6672!)
        Me.Txt_Thue_DaKhauTru.Name = "Txt_Thue_DaKhauTru"
        Me.Txt_Thue_DaKhauTru.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Thue_DaKhauTru.SizeF = New System.Drawing.SizeF(195.5641!, 20.0!)
        Me.Txt_Thue_DaKhauTru.StylePriority.UseFont = False
        Me.Txt_Thue_DaKhauTru.StylePriority.UseForeColor = False
        Me.Txt_Thue_DaKhauTru.StylePriority.UseTextAlignment = False
        Me.Txt_Thue_DaKhauTru.Text = " "
        Me.Txt_Thue_DaKhauTru.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_Thue_DaKhauTru.WordWrap = False
        '
        'XrLabel78
        '
        Me.XrLabel78.AutoWidth = True
        Me.XrLabel78.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel78.ForeColor = System.Drawing.Color.Black
        Me.XrLabel78.LocationFloat = New DevExpress.Utils.PointFloat(276.4821!, 725.6673!)
        Me.XrLabel78.Name = "XrLabel78"
        Me.XrLabel78.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel78.SizeF = New System.Drawing.SizeF(275.9538!, 20.0!)
        Me.XrLabel78.StylePriority.UseFont = False
        Me.XrLabel78.StylePriority.UseForeColor = False
        Me.XrLabel78.StylePriority.UseTextAlignment = False
        Me.XrLabel78.Text = "(Amount of personal income tax withheld):"
        Me.XrLabel78.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel78.WordWrap = False
        '
        'XrLabel77
        '
        Me.XrLabel77.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel77.ForeColor = System.Drawing.Color.Black
        Me.XrLabel77.LocationFloat = New DevExpress.Utils.PointFloat(3.999996!, 725.6672!)
        Me.XrLabel77.Name = "XrLabel77"
        Me.XrLabel77.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel77.SizeF = New System.Drawing.SizeF(271.9526!, 20.00006!)
        Me.XrLabel77.StylePriority.UseFont = False
        Me.XrLabel77.StylePriority.UseForeColor = False
        Me.XrLabel77.StylePriority.UseTextAlignment = False
        Me.XrLabel77.Text = "[18] Số thuế thu nhập cá nhân đã khấu trừ"
        Me.XrLabel77.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel77.WordWrap = False
        '
        'Txt_Tong_TinhThue
        '
        Me.Txt_Tong_TinhThue.AutoWidth = True
        Me.Txt_Tong_TinhThue.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tong_TinhThue.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_TinhThue.LocationFloat = New DevExpress.Utils.PointFloat(396.1734!, 703.6672!)
        Me.Txt_Tong_TinhThue.Name = "Txt_Tong_TinhThue"
        Me.Txt_Tong_TinhThue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_TinhThue.SizeF = New System.Drawing.SizeF(195.5641!, 20.0!)
        Me.Txt_Tong_TinhThue.StylePriority.UseFont = False
        Me.Txt_Tong_TinhThue.StylePriority.UseForeColor = False
        Me.Txt_Tong_TinhThue.StylePriority.UseTextAlignment = False
        Me.Txt_Tong_TinhThue.Text = " "
        Me.Txt_Tong_TinhThue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_Tong_TinhThue.WordWrap = False
        '
        'XrLabel75
        '
        Me.XrLabel75.AutoWidth = True
        Me.XrLabel75.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel75.ForeColor = System.Drawing.Color.Black
        Me.XrLabel75.LocationFloat = New DevExpress.Utils.PointFloat(194.0417!, 703.6672!)
        Me.XrLabel75.Name = "XrLabel75"
        Me.XrLabel75.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel75.SizeF = New System.Drawing.SizeF(202.1317!, 20.0!)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
