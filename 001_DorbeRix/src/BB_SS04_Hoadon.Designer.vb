<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BB_SS04_Hoadon
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the XtraReport Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the XtraReport Designer
    'It can be modified using the XtraReport Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BB_SS04_Hoadon))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTab_TenHangHoa = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell42 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.Lbl_SoTrang = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_Tongtrang = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.DataSet11 = New DorbeRix.DataSet_HoaDon()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell36 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Diachi_CTy = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_CQThue = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_LoaiThongBao = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_CQThue = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TEN_HOADON = New DevExpress.XtraReports.UI.XRLabel()
        Me.NGAY_HOADON = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TEN_CONGTY = New DevExpress.XtraReports.UI.XRLabel()
        Me.LBL_LIENHOADON = New DevExpress.XtraReports.UI.XRLabel()
        Me.MST_CONGTY = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.Txt_LyDo_loi = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_Sign_Thue = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Title_Thue = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Key_CKSo_Thue = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Title_Sign_Thue = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_Ngay_Thongbao = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_Sign = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Title_NguoiBan = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Title_Sign_NguoiBan = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Key_CKSo_CTy = New DevExpress.XtraReports.UI.XRLabel()
        Me.Img_Sign = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.Img_Sign_Thue = New DevExpress.XtraReports.UI.XRPictureBox()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.Detail.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Detail.HeightF = 26.50001!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.StylePriority.UseFont = False
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable2
        '
        Me.XrTable2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrTable2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable2.ForeColor = System.Drawing.Color.Black
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(1.0!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(756.9999!, 26.5!)
        Me.XrTable2.StylePriority.UseBorderDashStyle = False
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UseForeColor = False
        Me.XrTable2.StylePriority.UsePadding = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell19, Me.XrTableCell12, Me.XrTab_TenHangHoa, Me.XrTableCell18, Me.XrTableCell21, Me.XrTableCell22, Me.XrTableCell23, Me.XrTableCell42})
        Me.XrTableRow4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.StylePriority.UseFont = False
        Me.XrTableRow4.Weight = 0.46153823710653075R
        '
        'XrTableCell19
        '
        Me.XrTableCell19.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrTableCell19.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DM_SAISOT.STT")})
        Me.XrTableCell19.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.StylePriority.UseBorderDashStyle = False
        Me.XrTableCell19.StylePriority.UseFont = False
        Me.XrTableCell19.StylePriority.UseTextAlignment = False
        Me.XrTableCell19.Text = "XrTableCell19"
        Me.XrTableCell19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell19.Weight = 0.17675312196661536R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DM_SAISOT.MCQTCap")})
        Me.XrTableCell12.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.StylePriority.UseFont = False
        Me.XrTableCell12.StylePriority.UseTextAlignment = False
        Me.XrTableCell12.Text = "XrTableCell12"
        Me.XrTableCell12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell12.Weight = 0.5920521727360912R
        '
        'XrTab_TenHangHoa
        '
        Me.XrTab_TenHangHoa.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DM_SAISOT.KHHDon")})
        Me.XrTab_TenHangHoa.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTab_TenHangHoa.Multiline = True
        Me.XrTab_TenHangHoa.Name = "XrTab_TenHangHoa"
        Me.XrTab_TenHangHoa.StylePriority.UseFont = False
        Me.XrTab_TenHangHoa.StylePriority.UseTextAlignment = False
        Me.XrTab_TenHangHoa.Text = "XrTab_TenHangHoa"
        Me.XrTab_TenHangHoa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTab_TenHangHoa.Weight = 0.38645392175423354R
        '
        'XrTableCell18
        '
        Me.XrTableCell18.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DM_SAISOT.SHDon")})
        Me.XrTableCell18.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.StylePriority.UseFont = False
        Me.XrTableCell18.StylePriority.UseTextAlignment = False
        Me.XrTableCell18.Text = "XrTableCell13"
        Me.XrTableCell18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell18.Weight = 0.39453860884897485R
        '
        'XrTableCell21
        '
        Me.XrTableCell21.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DM_SAISOT.Ngay")})
        Me.XrTableCell21.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell21.Multiline = True
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.StylePriority.UseFont = False
        Me.XrTableCell21.StylePriority.UseTextAlignment = False
        Me.XrTableCell21.Text = "XrTableCell21"
        Me.XrTableCell21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell21.Weight = 0.3961656896235619R
        '
        'XrTableCell22
        '
        Me.XrTableCell22.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DM_SAISOT.LADHDDT", "{0:n0}")})
        Me.XrTableCell22.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 3, 1, 1, 100.0!)
        Me.XrTableCell22.StylePriority.UseFont = False
        Me.XrTableCell22.StylePriority.UsePadding = False
        Me.XrTableCell22.StylePriority.UseTextAlignment = False
        XrSummary1.FormatString = "{0:n0}"
        Me.XrTableCell22.Summary = XrSummary1
        Me.XrTableCell22.Text = "XrTableCell22"
        Me.XrTableCell22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell22.Weight = 0.5201597439339735R
        '
        'XrTableCell23
        '
        Me.XrTableCell23.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DM_SAISOT.TCTBao", "{0:n0}")})
        Me.XrTableCell23.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 3, 1, 1, 100.0!)
        Me.XrTableCell23.StylePriority.UseFont = False
        Me.XrTableCell23.StylePriority.UsePadding = False
        Me.XrTableCell23.StylePriority.UseTextAlignment = False
        Me.XrTableCell23.Text = "XrTableCell23"
        Me.XrTableCell23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell23.Weight = 0.49109737884114013R
        '
        'XrTableCell42
        '
        Me.XrTableCell42.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DM_SAISOT.LDo", "{0:n1}")})
        Me.XrTableCell42.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell42.Name = "XrTableCell42"
        Me.XrTableCell42.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 4, 2, 2, 100.0!)
        Me.XrTableCell42.StylePriority.UseFont = False
        Me.XrTableCell42.StylePriority.UsePadding = False
        Me.XrTableCell42.StylePriority.UseTextAlignment = False
        Me.XrTableCell42.Text = "XrTableCell42"
        Me.XrTableCell42.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell42.Weight = 0.8656959272368153R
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
        Me.BottomMargin.HeightF = 35.62495!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.StylePriority.UseBorders = False
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Lbl_SoTrang
        '
        Me.Lbl_SoTrang.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_SoTrang.ForeColor = System.Drawing.Color.Black
        Me.Lbl_SoTrang.LocationFloat = New DevExpress.Utils.PointFloat(434.0454!, 3.0!)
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
        Me.Txt_Tongtrang.LocationFloat = New DevExpress.Utils.PointFloat(715.0599!, 3.0!)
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
        Me.ReportHeader.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.ReportHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReportHeader.HeightF = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.StylePriority.UseBorderDashStyle = False
        Me.ReportHeader.StylePriority.UseBorders = False
        Me.ReportHeader.StylePriority.UseFont = False
        '
        'PageHeader
        '
        Me.PageHeader.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.PageHeader.HeightF = 0.0!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.StylePriority.UseBorders = False
        Me.PageHeader.StylePriority.UseTextAlignment = False
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.GroupHeader1.HeightF = 85.41666!
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.RepeatEveryPage = True
        '
        'XrTable1
        '
        Me.XrTable1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.ForeColor = System.Drawing.Color.Black
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(1.0!, 0.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow2})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(756.9999!, 85.41666!)
        Me.XrTable1.StylePriority.UseBorderDashStyle = False
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseForeColor = False
        Me.XrTable1.StylePriority.UsePadding = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2, Me.XrTableCell3, Me.XrTableCell4, Me.XrTableCell5, Me.XrTableCell6, Me.XrTableCell20, Me.XrTableCell34})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.StylePriority.UseTextAlignment = False
        Me.XrTableRow1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow1.Weight = 1.644779444545834R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrTableCell1.StylePriority.UseFont = False
        Me.XrTableCell1.StylePriority.UsePadding = False
        Me.XrTableCell1.StylePriority.UseTextAlignment = False
        Me.XrTableCell1.Text = "STT"
        Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell1.Weight = 0.1722115511371037R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell2.Multiline = True
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.StylePriority.UseFont = False
        Me.XrTableCell2.Text = "Mã cơ quan thuế cấp"
        Me.XrTableCell2.Weight = 0.5605579790453753R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Multiline = True
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Text = "Mẫu và " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ký hiệu" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "hóa đơn"
        Me.XrTableCell3.Weight = 0.3683399399833687R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Multiline = True
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Text = "Số hóa đơn" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "điện tử"
        Me.XrTableCell4.Weight = 0.3760454196337973R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Multiline = True
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Text = "Ngày lập" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "hóa đơn"
        Me.XrTableCell5.Weight = 0.37759630486055074R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Multiline = True
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Text = "Loại hóa đơn" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "điện tử"
        Me.XrTableCell6.Weight = 0.4957782754478173R
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Multiline = True
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Text = "Thông báo / Giải trình"
        Me.XrTableCell20.Weight = 0.46807872779527077R
        '
        'XrTableCell34
        '
        Me.XrTableCell34.Name = "XrTableCell34"
        Me.XrTableCell34.Text = "Lý do"
        Me.XrTableCell34.Weight = 0.8251187138703091R
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell7, Me.XrTableCell8, Me.XrTableCell9, Me.XrTableCell24, Me.XrTableCell10, Me.XrTableCell26, Me.XrTableCell11, Me.XrTableCell36})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.StylePriority.UseTextAlignment = False
        Me.XrTableRow2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow2.Weight = 0.5881991740176982R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Text = "1"
        Me.XrTableCell7.Weight = 0.17675312196661536R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Text = "2"
        Me.XrTableCell8.Weight = 0.5753410277898818R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Text = "3"
        Me.XrTableCell9.Weight = 0.37805384710518064R
        '
        'XrTableCell24
        '
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.Text = "4"
        Me.XrTableCell24.Weight = 0.38596256591644307R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.StylePriority.UseFont = False
        Me.XrTableCell10.Text = "5"
        Me.XrTableCell10.Weight = 0.3875542079853015R
        '
        'XrTableCell26
        '
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.Text = "6"
        Me.XrTableCell26.Weight = 0.5088532553224685R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Text = "7"
        Me.XrTableCell11.Weight = 0.48042200799262386R
        '
        'XrTableCell36
        '
        Me.XrTableCell36.Name = "XrTableCell36"
        Me.XrTableCell36.Text = "8"
        Me.XrTableCell36.Weight = 0.8468793851580965R
        '
        'GroupHeader2
        '
        Me.GroupHeader2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.GroupHeader2.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel2, Me.XrLabel16, Me.Lbl_Diachi_CTy, Me.Lbl_CQThue, Me.XrLabel3, Me.Txt_LoaiThongBao, Me.Txt_CQThue, Me.XrLabel1, Me.TEN_HOADON, Me.NGAY_HOADON, Me.XrLabel13, Me.TEN_CONGTY, Me.LBL_LIENHOADON, Me.MST_CONGTY})
        Me.GroupHeader2.HeightF = 275.1458!
        Me.GroupHeader2.Level = 1
        Me.GroupHeader2.Name = "GroupHeader2"
        Me.GroupHeader2.StylePriority.UseBorderDashStyle = False
        Me.GroupHeader2.StylePriority.UseBorders = False
        '
        'XrLabel2
        '
        Me.XrLabel2.Font = New System.Drawing.Font("Times New Roman", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.ForeColor = System.Drawing.Color.Black
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(4.876373!, 101.2918!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(748.8697!, 24.91672!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseForeColor = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "THÔNG BÁO HÓA ĐƠN ĐIỆN TỬ ĐÃ LẬP SAI"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel16
        '
        Me.XrLabel16.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel16.ForeColor = System.Drawing.Color.Black
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(3.87635!, 218.3125!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(81.25403!, 20.00002!)
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UseForeColor = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        Me.XrLabel16.Text = "Mã số thuế:"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel16.WordWrap = False
        '
        'Lbl_Diachi_CTy
        '
        Me.Lbl_Diachi_CTy.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Diachi_CTy.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Diachi_CTy.LocationFloat = New DevExpress.Utils.PointFloat(3.87635!, 244.4792!)
        Me.Lbl_Diachi_CTy.Name = "Lbl_Diachi_CTy"
        Me.Lbl_Diachi_CTy.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Diachi_CTy.SizeF = New System.Drawing.SizeF(750.3796!, 20.0!)
        Me.Lbl_Diachi_CTy.StylePriority.UseFont = False
        Me.Lbl_Diachi_CTy.StylePriority.UseForeColor = False
        Me.Lbl_Diachi_CTy.StylePriority.UseTextAlignment = False
        Me.Lbl_Diachi_CTy.Text = "Người nộp thuế thông báo về việc hóa đơn điện tử đã lập sai như sau:"
        Me.Lbl_Diachi_CTy.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_Diachi_CTy.WordWrap = False
        '
        'Lbl_CQThue
        '
        Me.Lbl_CQThue.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_CQThue.ForeColor = System.Drawing.Color.Black
        Me.Lbl_CQThue.LocationFloat = New DevExpress.Utils.PointFloat(5.656636!, 151.3125!)
        Me.Lbl_CQThue.Name = "Lbl_CQThue"
        Me.Lbl_CQThue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_CQThue.SizeF = New System.Drawing.SizeF(72.26008!, 18.0!)
        Me.Lbl_CQThue.StylePriority.UseFont = False
        Me.Lbl_CQThue.StylePriority.UseForeColor = False
        Me.Lbl_CQThue.StylePriority.UseTextAlignment = False
        Me.Lbl_CQThue.Text = "Kính gửi :"
        Me.Lbl_CQThue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_CQThue.WordWrap = False
        '
        'XrLabel3
        '
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.ForeColor = System.Drawing.Color.Black
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(3.87635!, 173.3125!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(110.328!, 18.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseForeColor = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "Loại thông báo: "
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel3.WordWrap = False
        '
        'Txt_LoaiThongBao
        '
        Me.Txt_LoaiThongBao.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_LoaiThongBao.ForeColor = System.Drawing.Color.Black
        Me.Txt_LoaiThongBao.LocationFloat = New DevExpress.Utils.PointFloat(110.2044!, 173.3125!)
        Me.Txt_LoaiThongBao.Name = "Txt_LoaiThongBao"
        Me.Txt_LoaiThongBao.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_LoaiThongBao.SizeF = New System.Drawing.SizeF(643.7955!, 18.0!)
        Me.Txt_LoaiThongBao.StylePriority.UseFont = False
        Me.Txt_LoaiThongBao.StylePriority.UseForeColor = False
        Me.Txt_LoaiThongBao.StylePriority.UseTextAlignment = False
        Me.Txt_LoaiThongBao.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Txt_CQThue
        '
        Me.Txt_CQThue.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_CQThue.ForeColor = System.Drawing.Color.Black
        Me.Txt_CQThue.LocationFloat = New DevExpress.Utils.PointFloat(75.91672!, 151.3125!)
        Me.Txt_CQThue.Name = "Txt_CQThue"
        Me.Txt_CQThue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_CQThue.SizeF = New System.Drawing.SizeF(678.3392!, 18.0!)
        Me.Txt_CQThue.StylePriority.UseFont = False
        Me.Txt_CQThue.StylePriority.UseForeColor = False
        Me.Txt_CQThue.StylePriority.UseTextAlignment = False
        Me.Txt_CQThue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.ForeColor = System.Drawing.Color.Black
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(593.8696!, 2.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(159.8765!, 25.58333!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseForeColor = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "Mẫu số: 04/SS-HĐĐT"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'TEN_HOADON
        '
        Me.TEN_HOADON.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEN_HOADON.ForeColor = System.Drawing.Color.Black
        Me.TEN_HOADON.LocationFloat = New DevExpress.Utils.PointFloat(154.4227!, 28.16673!)
        Me.TEN_HOADON.Name = "TEN_HOADON"
        Me.TEN_HOADON.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.TEN_HOADON.SizeF = New System.Drawing.SizeF(419.6552!, 24.91671!)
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
        Me.NGAY_HOADON.LocationFloat = New DevExpress.Utils.PointFloat(154.4227!, 50.08347!)
        Me.NGAY_HOADON.Name = "NGAY_HOADON"
        Me.NGAY_HOADON.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.NGAY_HOADON.SizeF = New System.Drawing.SizeF(419.6552!, 18.0!)
        Me.NGAY_HOADON.StylePriority.UseFont = False
        Me.NGAY_HOADON.StylePriority.UseForeColor = False
        Me.NGAY_HOADON.StylePriority.UseTextAlignment = False
        Me.NGAY_HOADON.Text = "Độc lập - Tự do - Hạnh phúc"
        Me.NGAY_HOADON.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel13
        '
        Me.XrLabel13.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel13.ForeColor = System.Drawing.Color.Black
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(2.876345!, 195.3125!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(134.4583!, 18.0!)
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UseForeColor = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        Me.XrLabel13.Text = "Tên người nộp thuế:"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel13.WordWrap = False
        '
        'TEN_CONGTY
        '
        Me.TEN_CONGTY.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEN_CONGTY.ForeColor = System.Drawing.Color.Black
        Me.TEN_CONGTY.LocationFloat = New DevExpress.Utils.PointFloat(136.3347!, 195.3125!)
        Me.TEN_CONGTY.Name = "TEN_CONGTY"
        Me.TEN_CONGTY.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.TEN_CONGTY.SizeF = New System.Drawing.SizeF(619.9213!, 18.0!)
        Me.TEN_CONGTY.StylePriority.UseFont = False
        Me.TEN_CONGTY.StylePriority.UseForeColor = False
        Me.TEN_CONGTY.StylePriority.UseTextAlignment = False
        Me.TEN_CONGTY.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'LBL_LIENHOADON
        '
        Me.LBL_LIENHOADON.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_LIENHOADON.ForeColor = System.Drawing.Color.Black
        Me.LBL_LIENHOADON.LocationFloat = New DevExpress.Utils.PointFloat(154.4227!, 66.33337!)
        Me.LBL_LIENHOADON.Name = "LBL_LIENHOADON"
        Me.LBL_LIENHOADON.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.LBL_LIENHOADON.SizeF = New System.Drawing.SizeF(419.6552!, 15.00003!)
        Me.LBL_LIENHOADON.StylePriority.UseFont = False
        Me.LBL_LIENHOADON.StylePriority.UseForeColor = False
        Me.LBL_LIENHOADON.StylePriority.UseTextAlignment = False
        Me.LBL_LIENHOADON.Text = "............. oOo ............."
        Me.LBL_LIENHOADON.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'MST_CONGTY
        '
        Me.MST_CONGTY.AutoWidth = True
        Me.MST_CONGTY.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MST_CONGTY.ForeColor = System.Drawing.Color.Black
        Me.MST_CONGTY.LocationFloat = New DevExpress.Utils.PointFloat(83.1304!, 218.3125!)
        Me.MST_CONGTY.Name = "MST_CONGTY"
        Me.MST_CONGTY.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.MST_CONGTY.SizeF = New System.Drawing.SizeF(198.1252!, 20.0!)
        Me.MST_CONGTY.StylePriority.UseFont = False
        Me.MST_CONGTY.StylePriority.UseForeColor = False
        Me.MST_CONGTY.StylePriority.UseTextAlignment = False
        Me.MST_CONGTY.Text = " 0000000000-001"
        Me.MST_CONGTY.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.MST_CONGTY.WordWrap = False
        '
        'GroupFooter1
        '
        Me.GroupFooter1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.GroupFooter1.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_LyDo_loi, Me.Txt_Sign_Thue, Me.Lbl_Title_Thue, Me.Lbl_Key_CKSo_Thue, Me.Lbl_Title_Sign_Thue, Me.Txt_Ngay_Thongbao, Me.Txt_Sign, Me.Lbl_Title_NguoiBan, Me.Lbl_Title_Sign_NguoiBan, Me.Lbl_Key_CKSo_CTy, Me.Img_Sign, Me.Img_Sign_Thue})
        Me.GroupFooter1.HeightF = 129.9163!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.StylePriority.UseBorderDashStyle = False
        Me.GroupFooter1.StylePriority.UseBorders = False
        '
        'Txt_LyDo_loi
        '
        Me.Txt_LyDo_loi.BorderColor = System.Drawing.Color.Red
        Me.Txt_LyDo_loi.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Txt_LyDo_loi.BorderWidth = 0
        Me.Txt_LyDo_loi.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_LyDo_loi.ForeColor = System.Drawing.Color.Red
        Me.Txt_LyDo_loi.LocationFloat = New DevExpress.Utils.PointFloat(8.876404!, 103.8747!)
        Me.Txt_LyDo_loi.Multiline = True
        Me.Txt_LyDo_loi.Name = "Txt_LyDo_loi"
        Me.Txt_LyDo_loi.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_LyDo_loi.SizeF = New System.Drawing.SizeF(745.1235!, 24.04155!)
        Me.Txt_LyDo_loi.StylePriority.UseBorderColor = False
        Me.Txt_LyDo_loi.StylePriority.UseBorders = False
        Me.Txt_LyDo_loi.StylePriority.UseBorderWidth = False
        Me.Txt_LyDo_loi.StylePriority.UseFont = False
        Me.Txt_LyDo_loi.StylePriority.UseForeColor = False
        Me.Txt_LyDo_loi.StylePriority.UseTextAlignment = False
        Me.Txt_LyDo_loi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_LyDo_loi.Visible = False
        '
        'Txt_Sign_Thue
        '
        Me.Txt_Sign_Thue.BorderColor = System.Drawing.Color.Red
        Me.Txt_Sign_Thue.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Txt_Sign_Thue.BorderWidth = 1
        Me.Txt_Sign_Thue.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sign_Thue.ForeColor = System.Drawing.Color.Red
        Me.Txt_Sign_Thue.LocationFloat = New DevExpress.Utils.PointFloat(25.4255!, 74.83321!)
        Me.Txt_Sign_Thue.Multiline = True
        Me.Txt_Sign_Thue.Name = "Txt_Sign_Thue"
        Me.Txt_Sign_Thue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Sign_Thue.SizeF = New System.Drawing.SizeF(327.8573!, 24.04156!)
        Me.Txt_Sign_Thue.StylePriority.UseBorderColor = False
        Me.Txt_Sign_Thue.StylePriority.UseBorders = False
        Me.Txt_Sign_Thue.StylePriority.UseBorderWidth = False
        Me.Txt_Sign_Thue.StylePriority.UseFont = False
        Me.Txt_Sign_Thue.StylePriority.UseForeColor = False
        Me.Txt_Sign_Thue.StylePriority.UseTextAlignment = False
        Me.Txt_Sign_Thue.Text = "Ký bởi : CQT"
        Me.Txt_Sign_Thue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_Sign_Thue.Visible = False
        '
        'Lbl_Title_Thue
        '
        Me.Lbl_Title_Thue.BorderWidth = 0
        Me.Lbl_Title_Thue.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title_Thue.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Title_Thue.LocationFloat = New DevExpress.Utils.PointFloat(81.91672!, 30.99998!)
        Me.Lbl_Title_Thue.Name = "Lbl_Title_Thue"
        Me.Lbl_Title_Thue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Title_Thue.SizeF = New System.Drawing.SizeF(200.0827!, 16.75002!)
        Me.Lbl_Title_Thue.StylePriority.UseBorderWidth = False
        Me.Lbl_Title_Thue.StylePriority.UseFont = False
        Me.Lbl_Title_Thue.StylePriority.UseForeColor = False
        Me.Lbl_Title_Thue.StylePriority.UseTextAlignment = False
        Me.Lbl_Title_Thue.Text = "CƠ QUAN THUẾ"
        Me.Lbl_Title_Thue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.Lbl_Title_Thue.Visible = False
        Me.Lbl_Title_Thue.WordWrap = False
        '
        'Lbl_Key_CKSo_Thue
        '
        Me.Lbl_Key_CKSo_Thue.BorderColor = System.Drawing.Color.Red
        Me.Lbl_Key_CKSo_Thue.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Lbl_Key_CKSo_Thue.BorderWidth = 0
        Me.Lbl_Key_CKSo_Thue.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Key_CKSo_Thue.ForeColor = System.Drawing.Color.Red
        Me.Lbl_Key_CKSo_Thue.LocationFloat = New DevExpress.Utils.PointFloat(28.13768!, 10.00001!)
        Me.Lbl_Key_CKSo_Thue.Multiline = True
        Me.Lbl_Key_CKSo_Thue.Name = "Lbl_Key_CKSo_Thue"
        Me.Lbl_Key_CKSo_Thue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Key_CKSo_Thue.SizeF = New System.Drawing.SizeF(241.0481!, 24.04156!)
        Me.Lbl_Key_CKSo_Thue.StylePriority.UseBorderColor = False
        Me.Lbl_Key_CKSo_Thue.StylePriority.UseBorders = False
        Me.Lbl_Key_CKSo_Thue.StylePriority.UseBorderWidth = False
        Me.Lbl_Key_CKSo_Thue.StylePriority.UseFont = False
        Me.Lbl_Key_CKSo_Thue.StylePriority.UseForeColor = False
        Me.Lbl_Key_CKSo_Thue.StylePriority.UseTextAlignment = False
        Me.Lbl_Key_CKSo_Thue.Text = "Key_CKSo"
        Me.Lbl_Key_CKSo_Thue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_Key_CKSo_Thue.Visible = False
        '
        'Lbl_Title_Sign_Thue
        '
        Me.Lbl_Title_Sign_Thue.BorderWidth = 0
        Me.Lbl_Title_Sign_Thue.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title_Sign_Thue.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Title_Sign_Thue.LocationFloat = New DevExpress.Utils.PointFloat(81.91672!, 49.74985!)
        Me.Lbl_Title_Sign_Thue.Name = "Lbl_Title_Sign_Thue"
        Me.Lbl_Title_Sign_Thue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Title_Sign_Thue.SizeF = New System.Drawing.SizeF(200.0827!, 16.75002!)
        Me.Lbl_Title_Sign_Thue.StylePriority.UseBorderWidth = False
        Me.Lbl_Title_Sign_Thue.StylePriority.UseFont = False
        Me.Lbl_Title_Sign_Thue.StylePriority.UseForeColor = False
        Me.Lbl_Title_Sign_Thue.StylePriority.UseTextAlignment = False
        Me.Lbl_Title_Sign_Thue.Text = "(Chữ ký điện tử, chữ ký số)"
        Me.Lbl_Title_Sign_Thue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.Lbl_Title_Sign_Thue.Visible = False
        '
        'Txt_Ngay_Thongbao
        '
        Me.Txt_Ngay_Thongbao.AutoWidth = True
        Me.Txt_Ngay_Thongbao.BorderWidth = 0
        Me.Txt_Ngay_Thongbao.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ngay_Thongbao.ForeColor = System.Drawing.Color.Black
        Me.Txt_Ngay_Thongbao.LocationFloat = New DevExpress.Utils.PointFloat(514.9771!, 10.00001!)
        Me.Txt_Ngay_Thongbao.Name = "Txt_Ngay_Thongbao"
        Me.Txt_Ngay_Thongbao.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Ngay_Thongbao.SizeF = New System.Drawing.SizeF(200.0827!, 20.00001!)
        Me.Txt_Ngay_Thongbao.StylePriority.UseBorderWidth = False
        Me.Txt_Ngay_Thongbao.StylePriority.UseFont = False
        Me.Txt_Ngay_Thongbao.StylePriority.UseForeColor = False
        Me.Txt_Ngay_Thongbao.StylePriority.UseTextAlignment = False
        Me.Txt_Ngay_Thongbao.Text = "Ngày 15 tháng 05 năm 2022"
        Me.Txt_Ngay_Thongbao.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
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
        Me.Txt_Sign.LocationFloat = New DevExpress.Utils.PointFloat(472.4955!, 74.83321!)
        Me.Txt_Sign.Multiline = True
        Me.Txt_Sign.Name = "Txt_Sign"
        Me.Txt_Sign.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Sign.SizeF = New System.Drawing.SizeF(277.5045!, 24.04156!)
        Me.Txt_Sign.StylePriority.UseBorderColor = False
        Me.Txt_Sign.StylePriority.UseBorders = False
        Me.Txt_Sign.StylePriority.UseBorderWidth = False
        Me.Txt_Sign.StylePriority.UseFont = False
        Me.Txt_Sign.StylePriority.UseForeColor = False
        Me.Txt_Sign.StylePriority.UseTextAlignment = False
        Me.Txt_Sign.Text = "Ký bởi : Example Signer Co. "
        Me.Txt_Sign.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_Sign.Visible = False
        '
        'Lbl_Title_NguoiBan
        '
        Me.Lbl_Title_NguoiBan.BorderWidth = 0
        Me.Lbl_Title_NguoiBan.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title_NguoiBan.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Title_NguoiBan.LocationFloat = New DevExpress.Utils.PointFloat(514.977!, 30.99998!)
        Me.Lbl_Title_NguoiBan.Name = "Lbl_Title_NguoiBan"
        Me.Lbl_Title_NguoiBan.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Title_NguoiBan.SizeF = New System.Drawing.SizeF(200.0827!, 16.75002!)
        Me.Lbl_Title_NguoiBan.StylePriority.UseBorderWidth = False
        Me.Lbl_Title_NguoiBan.StylePriority.UseFont = False
        Me.Lbl_Title_NguoiBan.StylePriority.UseForeColor = False
        Me.Lbl_Title_NguoiBan.StylePriority.UseTextAlignment = False
        Me.Lbl_Title_NguoiBan.Text = "NGƯỜI NỘP THUẾ"
        Me.Lbl_Title_NguoiBan.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.Lbl_Title_NguoiBan.WordWrap = False
        '
        'Lbl_Title_Sign_NguoiBan
        '
        Me.Lbl_Title_Sign_NguoiBan.BorderWidth = 0
        Me.Lbl_Title_Sign_NguoiBan.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title_Sign_NguoiBan.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Title_Sign_NguoiBan.LocationFloat = New DevExpress.Utils.PointFloat(514.977!, 49.74985!)
        Me.Lbl_Title_Sign_NguoiBan.Name = "Lbl_Title_Sign_NguoiBan"
        Me.Lbl_Title_Sign_NguoiBan.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Title_Sign_NguoiBan.SizeF = New System.Drawing.SizeF(200.0827!, 16.75002!)
        Me.Lbl_Title_Sign_NguoiBan.StylePriority.UseBorderWidth = False
        Me.Lbl_Title_Sign_NguoiBan.StylePriority.UseFont = False
        Me.Lbl_Title_Sign_NguoiBan.StylePriority.UseForeColor = False
        Me.Lbl_Title_Sign_NguoiBan.StylePriority.UseTextAlignment = False
        Me.Lbl_Title_Sign_NguoiBan.Text = "(Chữ ký điện tử, chữ ký số)"
        Me.Lbl_Title_Sign_NguoiBan.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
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
        Me.Lbl_Key_CKSo_CTy.LocationFloat = New DevExpress.Utils.PointFloat(472.4955!, 105.8747!)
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
        'Img_Sign
        '
        Me.Img_Sign.BorderWidth = 0
        Me.Img_Sign.Image = CType(resources.GetObject("Img_Sign.Image"), System.Drawing.Image)
        Me.Img_Sign.LocationFloat = New DevExpress.Utils.PointFloat(475.2078!, 77.83321!)
        Me.Img_Sign.Name = "Img_Sign"
        Me.Img_Sign.SizeF = New System.Drawing.SizeF(47.0!, 30.04156!)
        Me.Img_Sign.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        Me.Img_Sign.StylePriority.UseBorderWidth = False
        Me.Img_Sign.Visible = False
        '
        'Img_Sign_Thue
        '
        Me.Img_Sign_Thue.BorderWidth = 0
        Me.Img_Sign_Thue.Image = CType(resources.GetObject("Img_Sign_Thue.Image"), System.Drawing.Image)
        Me.Img_Sign_Thue.LocationFloat = New DevExpress.Utils.PointFloat(28.13768!, 77.83321!)
        Me.Img_Sign_Thue.Name = "Img_Sign_Thue"
        Me.Img_Sign_Thue.SizeF = New System.Drawing.SizeF(47.0!, 30.04156!)
        Me.Img_Sign_Thue.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        Me.Img_Sign_Thue.StylePriority.UseBorderWidth = False
        Me.Img_Sign_Thue.Visible = False
        '
        'BB_SS04_Hoadon
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageHeader, Me.GroupHeader1, Me.GroupHeader2, Me.GroupFooter1})
        Me.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.DashDotDot
        Me.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.DataMember = "DM_SAISOT"
        Me.DataSource = Me.DataSet11
        Me.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.Margins = New System.Drawing.Printing.Margins(34, 34, 34, 36)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "12.1"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents DataSet11 As DorbeRix.DataSet_HoaDon
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GroupHeader2 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents Lbl_SoTrang As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Tongtrang As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Diachi_CTy As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_CQThue As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_LoaiThongBao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_CQThue As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TEN_HOADON As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents NGAY_HOADON As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TEN_CONGTY As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents LBL_LIENHOADON As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents MST_CONGTY As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell34 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell24 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell26 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell36 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTab_TenHangHoa As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell42 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Txt_Sign_Thue As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_Thue As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents Img_Sign_Thue As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents Lbl_Key_CKSo_Thue As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_Sign_Thue As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Ngay_Thongbao As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents Img_Sign As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents Txt_Sign As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_NguoiBan As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_Sign_NguoiBan As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Key_CKSo_CTy As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_LyDo_loi As DevExpress.XtraReports.UI.XRLabel
End Class
