Partial Class ToKhai_HDDT
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ToKhai_HDDT))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.Lbl_SoTrang = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_Tongtrang = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.DataSet11 = New DataSet_HoaDon()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.Lbl_Title_Sign_NguoiBan = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Title_NguoiBan = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_Sign = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable_TienBangChu = New DevExpress.XtraReports.UI.XRTable()
        Me.XrRow_ChuKy = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell54 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_NgayThangNam_Lap = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Key_CKSo_CQT = New DevExpress.XtraReports.UI.XRLabel()
        Me.Img_Sign_CQT = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.Lbl_Title_Sign_CQT = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_Sign_CQT = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Title_CQT = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Key_CKSo_CTy = New DevExpress.XtraReports.UI.XRLabel()
        Me.Img_Sign = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.Txt_LyDo_loi = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Chk_DangKy_Moi = New DevExpress.XtraReports.UI.XRLabel()
        Me.Chk_ThayDoi_HD = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Txt_CQThue = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Txt_Ten_CTY = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Txt_MST_CTy = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Txt_DiaChi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Txt_Email = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Txt_Ten_DaiDienPL = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Txt_Tel_DaiDienPL = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Txt_So_CCCD = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Txt_NgaySinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Txt_GioiTinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Chk_HD_KhongMa = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Chk_HD_MTT = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel45 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Chk_HD_CoMa = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow15 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableRow16 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Chk_NNTKTDNUBND = New DevExpress.XtraReports.UI.XRLabel()
        Me.Chk_NNTDBKKhan = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_NNTDBKKhan = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableRow14 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableRow19 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Chk_CDLTTDCQT = New DevExpress.XtraReports.UI.XRLabel()
        Me.Chk_CDLQTCTN = New DevExpress.XtraReports.UI.XRLabel()
        Me.Chk_NCCNNgoai = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableRow17 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow18 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Chk_Chuyen_HD_DayDu = New DevExpress.XtraReports.UI.XRLabel()
        Me.Chk_Chuyen_Bang_TH = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableRow20 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow21 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Chk_HD_GTGT_BienLai = New DevExpress.XtraReports.UI.XRLabel()
        Me.Chk_HD_BanHang_BienLai = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Chk_HD_ChungTu = New DevExpress.XtraReports.UI.XRLabel()
        Me.Chk_HD_BH_DuTruQGia = New DevExpress.XtraReports.UI.XRLabel()
        Me.Chk_HD_NCC_NNgoai = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Chk_HD_Khac = New DevExpress.XtraReports.UI.XRLabel()
        Me.Chk_CQXLTSCong = New DevExpress.XtraReports.UI.XRLabel()
        Me.Chk_HD_GTGT = New DevExpress.XtraReports.UI.XRLabel()
        Me.Chk_HD_ThuongMai = New DevExpress.XtraReports.UI.XRLabel()
        Me.Chk_HD_BanHang = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_So_BienBan = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.LBL_LIENHOADON = New DevExpress.XtraReports.UI.XRLabel()
        Me.TEN_HOADON = New DevExpress.XtraReports.UI.XRLabel()
        Me.NGAY_HOADON = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.DetailReport = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail_1 = New DevExpress.XtraReports.UI.DetailBand()
        Me.Detail_CKS = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail2 = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow26 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell45 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell46 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell47 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell48 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell49 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell50 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupHeader3 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable7 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow31 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell65 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow32 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell66 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell67 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell68 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell70 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell71 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell72 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Detail_TCGP = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail1 = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow27 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell51 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell52 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell53 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell55 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell56 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell57 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupHeader4 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow29 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell69 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow28 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell58 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell59 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell60 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell61 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell62 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell63 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Detail_TCTN = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail3 = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable6 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow30 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell40 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell41 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell42 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell43 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell44 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell64 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupHeader5 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow24 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell32 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow25 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell33 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell35 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell36 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell38 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell39 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XtraReport1 = New DevExpress.XtraReports.UI.XtraReport()
        Me.GroupFooterBand1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrTable8 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow22 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel31 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel35 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel36 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel37 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel38 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel39 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox2 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooterBand2 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrTable9 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow23 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel41 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel42 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel43 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox3 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLabel44 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel46 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel47 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel48 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel49 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel50 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel51 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox4 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLabel40 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable_TienBangChu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraReport1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable9, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BottomMargin.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Lbl_SoTrang, Me.Txt_Tongtrang})
        Me.BottomMargin.HeightF = 50.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.StylePriority.UseBorders = False
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Lbl_SoTrang
        '
        Me.Lbl_SoTrang.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_SoTrang.ForeColor = System.Drawing.Color.Black
        Me.Lbl_SoTrang.LocationFloat = New DevExpress.Utils.PointFloat(434.0454!, 4.99996!)
        Me.Lbl_SoTrang.Name = "Lbl_SoTrang"
        Me.Lbl_SoTrang.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_SoTrang.SizeF = New System.Drawing.SizeF(281.0144!, 15.00002!)
        Me.Lbl_SoTrang.StylePriority.UseFont = False
        Me.Lbl_SoTrang.StylePriority.UseForeColor = False
        Me.Lbl_SoTrang.StylePriority.UseTextAlignment = False
        Me.Lbl_SoTrang.Text = "Trang :"
        Me.Lbl_SoTrang.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.Lbl_SoTrang.Visible = False
        '
        'Txt_Tongtrang
        '
        Me.Txt_Tongtrang.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tongtrang.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tongtrang.LocationFloat = New DevExpress.Utils.PointFloat(715.0599!, 4.99998!)
        Me.Txt_Tongtrang.Name = "Txt_Tongtrang"
        Me.Txt_Tongtrang.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tongtrang.SizeF = New System.Drawing.SizeF(38.94006!, 15.00003!)
        Me.Txt_Tongtrang.StylePriority.UseFont = False
        Me.Txt_Tongtrang.StylePriority.UseForeColor = False
        Me.Txt_Tongtrang.Visible = False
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
        'Lbl_Title_Sign_NguoiBan
        '
        Me.Lbl_Title_Sign_NguoiBan.BorderWidth = 0
        Me.Lbl_Title_Sign_NguoiBan.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title_Sign_NguoiBan.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Title_Sign_NguoiBan.LocationFloat = New DevExpress.Utils.PointFloat(401.3957!, 58.38005!)
        Me.Lbl_Title_Sign_NguoiBan.Name = "Lbl_Title_Sign_NguoiBan"
        Me.Lbl_Title_Sign_NguoiBan.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Title_Sign_NguoiBan.SizeF = New System.Drawing.SizeF(353.6039!, 16.74995!)
        Me.Lbl_Title_Sign_NguoiBan.StylePriority.UseBorderWidth = False
        Me.Lbl_Title_Sign_NguoiBan.StylePriority.UseFont = False
        Me.Lbl_Title_Sign_NguoiBan.StylePriority.UseForeColor = False
        Me.Lbl_Title_Sign_NguoiBan.StylePriority.UseTextAlignment = False
        Me.Lbl_Title_Sign_NguoiBan.Text = "(Chữ ký số, chữ ký điện tử của người nộp thuế)"
        Me.Lbl_Title_Sign_NguoiBan.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Lbl_Title_NguoiBan
        '
        Me.Lbl_Title_NguoiBan.BorderWidth = 0
        Me.Lbl_Title_NguoiBan.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title_NguoiBan.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Title_NguoiBan.LocationFloat = New DevExpress.Utils.PointFloat(402.3957!, 19.96346!)
        Me.Lbl_Title_NguoiBan.Name = "Lbl_Title_NguoiBan"
        Me.Lbl_Title_NguoiBan.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Title_NguoiBan.SizeF = New System.Drawing.SizeF(350.604!, 16.74995!)
        Me.Lbl_Title_NguoiBan.StylePriority.UseBorderWidth = False
        Me.Lbl_Title_NguoiBan.StylePriority.UseFont = False
        Me.Lbl_Title_NguoiBan.StylePriority.UseForeColor = False
        Me.Lbl_Title_NguoiBan.StylePriority.UseTextAlignment = False
        Me.Lbl_Title_NguoiBan.Text = "NGƯỜI NỘP THUẾ hoặc"
        Me.Lbl_Title_NguoiBan.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.Lbl_Title_NguoiBan.WordWrap = False
        '
        'Txt_Sign
        '
        Me.Txt_Sign.BorderColor = System.Drawing.Color.Red
        Me.Txt_Sign.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Txt_Sign.BorderWidth = 1
        Me.Txt_Sign.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sign.ForeColor = System.Drawing.Color.Red
        Me.Txt_Sign.LocationFloat = New DevExpress.Utils.PointFloat(424.7234!, 81.91693!)
        Me.Txt_Sign.Multiline = True
        Me.Txt_Sign.Name = "Txt_Sign"
        Me.Txt_Sign.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Sign.SizeF = New System.Drawing.SizeF(315.6303!, 24.04163!)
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
        Me.XrTable_TienBangChu.LocationFloat = New DevExpress.Utils.PointFloat(1.000261!, 58.39832!)
        Me.XrTable_TienBangChu.Name = "XrTable_TienBangChu"
        Me.XrTable_TienBangChu.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrRow_ChuKy})
        Me.XrTable_TienBangChu.SizeF = New System.Drawing.SizeF(756.9998!, 160.0!)
        Me.XrTable_TienBangChu.StylePriority.UseBorders = False
        Me.XrTable_TienBangChu.StylePriority.UseBorderWidth = False
        '
        'XrRow_ChuKy
        '
        Me.XrRow_ChuKy.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell54})
        Me.XrRow_ChuKy.Name = "XrRow_ChuKy"
        Me.XrRow_ChuKy.Weight = 4.001497626338765R
        '
        'XrTableCell54
        '
        Me.XrTableCell54.BorderWidth = 0
        Me.XrTableCell54.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel24, Me.Txt_NgayThangNam_Lap, Me.Lbl_Key_CKSo_CQT, Me.Lbl_Title_Sign_CQT, Me.Txt_Sign_CQT, Me.Lbl_Title_CQT, Me.Lbl_Key_CKSo_CTy, Me.Lbl_Title_Sign_NguoiBan, Me.Lbl_Title_NguoiBan, Me.Txt_Sign, Me.Txt_LyDo_loi, Me.Img_Sign_CQT, Me.Img_Sign})
        Me.XrTableCell54.Name = "XrTableCell54"
        Me.XrTableCell54.StylePriority.UseBorderWidth = False
        Me.XrTableCell54.Weight = 2.9999999999999996R
        '
        'XrLabel24
        '
        Me.XrLabel24.BorderWidth = 0
        Me.XrLabel24.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel24.ForeColor = System.Drawing.Color.Black
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(401.3957!, 37.71341!)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(353.6039!, 16.74995!)
        Me.XrLabel24.StylePriority.UseBorderWidth = False
        Me.XrLabel24.StylePriority.UseFont = False
        Me.XrLabel24.StylePriority.UseForeColor = False
        Me.XrLabel24.StylePriority.UseTextAlignment = False
        Me.XrLabel24.Text = "ĐẠI DIỆN HỢP PHÁP CỦA NGƯỜI NỘP THUẾ"
        Me.XrLabel24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrLabel24.WordWrap = False
        '
        'Txt_NgayThangNam_Lap
        '
        Me.Txt_NgayThangNam_Lap.BorderWidth = 0
        Me.Txt_NgayThangNam_Lap.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_NgayThangNam_Lap.ForeColor = System.Drawing.Color.Black
        Me.Txt_NgayThangNam_Lap.LocationFloat = New DevExpress.Utils.PointFloat(402.3957!, 3.213371!)
        Me.Txt_NgayThangNam_Lap.Name = "Txt_NgayThangNam_Lap"
        Me.Txt_NgayThangNam_Lap.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_NgayThangNam_Lap.SizeF = New System.Drawing.SizeF(350.604!, 16.74995!)
        Me.Txt_NgayThangNam_Lap.StylePriority.UseBorderWidth = False
        Me.Txt_NgayThangNam_Lap.StylePriority.UseFont = False
        Me.Txt_NgayThangNam_Lap.StylePriority.UseForeColor = False
        Me.Txt_NgayThangNam_Lap.StylePriority.UseTextAlignment = False
        Me.Txt_NgayThangNam_Lap.Text = "..... , ngày .... tháng ... năm ....."
        Me.Txt_NgayThangNam_Lap.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Lbl_Key_CKSo_CQT
        '
        Me.Lbl_Key_CKSo_CQT.BorderColor = System.Drawing.Color.Red
        Me.Lbl_Key_CKSo_CQT.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Lbl_Key_CKSo_CQT.BorderWidth = 0
        Me.Lbl_Key_CKSo_CQT.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Key_CKSo_CQT.ForeColor = System.Drawing.Color.Red
        Me.Lbl_Key_CKSo_CQT.LocationFloat = New DevExpress.Utils.PointFloat(288.2111!, 63.8801!)
        Me.Lbl_Key_CKSo_CQT.Multiline = True
        Me.Lbl_Key_CKSo_CQT.Name = "Lbl_Key_CKSo_CQT"
        Me.Lbl_Key_CKSo_CQT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Key_CKSo_CQT.SizeF = New System.Drawing.SizeF(90.35721!, 24.0415!)
        Me.Lbl_Key_CKSo_CQT.StylePriority.UseBorderColor = False
        Me.Lbl_Key_CKSo_CQT.StylePriority.UseBorders = False
        Me.Lbl_Key_CKSo_CQT.StylePriority.UseBorderWidth = False
        Me.Lbl_Key_CKSo_CQT.StylePriority.UseFont = False
        Me.Lbl_Key_CKSo_CQT.StylePriority.UseForeColor = False
        Me.Lbl_Key_CKSo_CQT.StylePriority.UseTextAlignment = False
        Me.Lbl_Key_CKSo_CQT.Text = "Key_CKSo_TCT"
        Me.Lbl_Key_CKSo_CQT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_Key_CKSo_CQT.Visible = False
        '
        'Img_Sign_CQT
        '
        Me.Img_Sign_CQT.BorderWidth = 0
        Me.Img_Sign_CQT.Image = CType(resources.GetObject("Img_Sign_CQT.Image"), System.Drawing.Image)
        Me.Img_Sign_CQT.LocationFloat = New DevExpress.Utils.PointFloat(44.20917!, 65.88002!)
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
        Me.Lbl_Title_Sign_CQT.LocationFloat = New DevExpress.Utils.PointFloat(39.49688!, 38.71335!)
        Me.Lbl_Title_Sign_CQT.Name = "Lbl_Title_Sign_CQT"
        Me.Lbl_Title_Sign_CQT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Title_Sign_CQT.SizeF = New System.Drawing.SizeF(231.3625!, 16.75002!)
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
        Me.Txt_Sign_CQT.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Txt_Sign_CQT.BorderWidth = 1
        Me.Txt_Sign_CQT.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sign_CQT.ForeColor = System.Drawing.Color.Red
        Me.Txt_Sign_CQT.LocationFloat = New DevExpress.Utils.PointFloat(39.49688!, 63.88002!)
        Me.Txt_Sign_CQT.Multiline = True
        Me.Txt_Sign_CQT.Name = "Txt_Sign_CQT"
        Me.Txt_Sign_CQT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Sign_CQT.SizeF = New System.Drawing.SizeF(231.3625!, 24.04156!)
        Me.Txt_Sign_CQT.StylePriority.UseBorderColor = False
        Me.Txt_Sign_CQT.StylePriority.UseBorders = False
        Me.Txt_Sign_CQT.StylePriority.UseBorderWidth = False
        Me.Txt_Sign_CQT.StylePriority.UseFont = False
        Me.Txt_Sign_CQT.StylePriority.UseForeColor = False
        Me.Txt_Sign_CQT.StylePriority.UseTextAlignment = False
        Me.Txt_Sign_CQT.Text = "Ký bởi : CỤC THUẾ"
        Me.Txt_Sign_CQT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_Sign_CQT.Visible = False
        '
        'Lbl_Title_CQT
        '
        Me.Lbl_Title_CQT.BorderWidth = 0
        Me.Lbl_Title_CQT.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title_CQT.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Title_CQT.LocationFloat = New DevExpress.Utils.PointFloat(39.49688!, 18.71344!)
        Me.Lbl_Title_CQT.Name = "Lbl_Title_CQT"
        Me.Lbl_Title_CQT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Title_CQT.SizeF = New System.Drawing.SizeF(231.3625!, 17.99997!)
        Me.Lbl_Title_CQT.StylePriority.UseBorderWidth = False
        Me.Lbl_Title_CQT.StylePriority.UseFont = False
        Me.Lbl_Title_CQT.StylePriority.UseForeColor = False
        Me.Lbl_Title_CQT.StylePriority.UseTextAlignment = False
        Me.Lbl_Title_CQT.Text = "CƠ QUAN THUẾ"
        Me.Lbl_Title_CQT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Lbl_Title_CQT.Visible = False
        Me.Lbl_Title_CQT.WordWrap = False
        '
        'Lbl_Key_CKSo_CTy
        '
        Me.Lbl_Key_CKSo_CTy.BorderColor = System.Drawing.Color.Red
        Me.Lbl_Key_CKSo_CTy.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Lbl_Key_CKSo_CTy.BorderWidth = 0
        Me.Lbl_Key_CKSo_CTy.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Key_CKSo_CTy.ForeColor = System.Drawing.Color.Red
        Me.Lbl_Key_CKSo_CTy.LocationFloat = New DevExpress.Utils.PointFloat(288.2111!, 39.05151!)
        Me.Lbl_Key_CKSo_CTy.Multiline = True
        Me.Lbl_Key_CKSo_CTy.Name = "Lbl_Key_CKSo_CTy"
        Me.Lbl_Key_CKSo_CTy.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Key_CKSo_CTy.SizeF = New System.Drawing.SizeF(90.35721!, 24.0415!)
        Me.Lbl_Key_CKSo_CTy.StylePriority.UseBorderColor = False
        Me.Lbl_Key_CKSo_CTy.StylePriority.UseBorders = False
        Me.Lbl_Key_CKSo_CTy.StylePriority.UseBorderWidth = False
        Me.Lbl_Key_CKSo_CTy.StylePriority.UseFont = False
        Me.Lbl_Key_CKSo_CTy.StylePriority.UseForeColor = False
        Me.Lbl_Key_CKSo_CTy.StylePriority.UseTextAlignment = False
        Me.Lbl_Key_CKSo_CTy.Text = "Key_CKSo_NNT"
        Me.Lbl_Key_CKSo_CTy.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_Key_CKSo_CTy.Visible = False
        '
        'Img_Sign
        '
        Me.Img_Sign.BorderWidth = 0
        Me.Img_Sign.Image = CType(resources.GetObject("Img_Sign.Image"), System.Drawing.Image)
        Me.Img_Sign.LocationFloat = New DevExpress.Utils.PointFloat(427.4356!, 83.91691!)
        Me.Img_Sign.Name = "Img_Sign"
        Me.Img_Sign.SizeF = New System.Drawing.SizeF(47.0!, 30.04156!)
        Me.Img_Sign.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        Me.Img_Sign.StylePriority.UseBorderWidth = False
        Me.Img_Sign.Visible = False
        '
        'Txt_LyDo_loi
        '
        Me.Txt_LyDo_loi.BorderColor = System.Drawing.Color.Red
        Me.Txt_LyDo_loi.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Txt_LyDo_loi.BorderWidth = 0
        Me.Txt_LyDo_loi.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_LyDo_loi.ForeColor = System.Drawing.Color.Red
        Me.Txt_LyDo_loi.LocationFloat = New DevExpress.Utils.PointFloat(3.0!, 132.9585!)
        Me.Txt_LyDo_loi.Multiline = True
        Me.Txt_LyDo_loi.Name = "Txt_LyDo_loi"
        Me.Txt_LyDo_loi.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_LyDo_loi.SizeF = New System.Drawing.SizeF(750.9997!, 24.04155!)
        Me.Txt_LyDo_loi.StylePriority.UseBorderColor = False
        Me.Txt_LyDo_loi.StylePriority.UseBorders = False
        Me.Txt_LyDo_loi.StylePriority.UseBorderWidth = False
        Me.Txt_LyDo_loi.StylePriority.UseFont = False
        Me.Txt_LyDo_loi.StylePriority.UseForeColor = False
        Me.Txt_LyDo_loi.StylePriority.UseTextAlignment = False
        Me.Txt_LyDo_loi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_LyDo_loi.Visible = False
        '
        'GroupHeader2
        '
        Me.GroupHeader2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.GroupHeader2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel23, Me.Chk_DangKy_Moi, Me.Chk_ThayDoi_HD, Me.XrLabel22, Me.XrTable1, Me.Txt_So_BienBan, Me.XrLabel5, Me.LBL_LIENHOADON, Me.TEN_HOADON, Me.NGAY_HOADON})
        Me.GroupHeader2.HeightF = 1125.583!
        Me.GroupHeader2.Level = 1
        Me.GroupHeader2.Name = "GroupHeader2"
        Me.GroupHeader2.StylePriority.UseBorderDashStyle = False
        Me.GroupHeader2.StylePriority.UseBorders = False
        '
        'XrLabel23
        '
        Me.XrLabel23.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel23.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel23.ForeColor = System.Drawing.Color.Black
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(249.3333!, 144.125!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(103.289!, 20.00002!)
        Me.XrLabel23.StylePriority.UseBorders = False
        Me.XrLabel23.StylePriority.UseFont = False
        Me.XrLabel23.StylePriority.UseForeColor = False
        Me.XrLabel23.StylePriority.UseTextAlignment = False
        Me.XrLabel23.Text = "Đăng ký mới"
        Me.XrLabel23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel23.WordWrap = False
        '
        'Chk_DangKy_Moi
        '
        Me.Chk_DangKy_Moi.BorderColor = System.Drawing.Color.Gray
        Me.Chk_DangKy_Moi.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Chk_DangKy_Moi.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_DangKy_Moi.ForeColor = System.Drawing.Color.Black
        Me.Chk_DangKy_Moi.LocationFloat = New DevExpress.Utils.PointFloat(224.654!, 144.125!)
        Me.Chk_DangKy_Moi.Name = "Chk_DangKy_Moi"
        Me.Chk_DangKy_Moi.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Chk_DangKy_Moi.SizeF = New System.Drawing.SizeF(20.0!, 20.0!)
        Me.Chk_DangKy_Moi.StylePriority.UseBorderColor = False
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
