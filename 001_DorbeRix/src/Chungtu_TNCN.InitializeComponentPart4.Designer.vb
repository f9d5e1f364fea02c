Partial Public Class Chungtu_TNCN
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'MST_2
        '
        Me.MST_2.Name = "MST_2"
        Me.MST_2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.MST_2.SizeF = New System.Drawing.SizeF(15.0!, 20.0!)
        Me.MST_2.StylePriority.UseBorderColor = False
        Me.MST_2.StylePriority.UseBorders = False
        Me.MST_2.StylePriority.UseBorderWidth = False
        Me.MST_2.StylePriority.UseFont = False
        Me.MST_2.StylePriority.UseForeColor = False
        Me.MST_2.StylePriority.UseTextAlignment = False
        Me.MST_2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'MST_1
        '
        Me.MST_1.BorderColor = System.Drawing.Color.Gray
        Me.MST_1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.MST_1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MST_1.ForeColor = System.Drawing.Color.Black
        Me.MST_1.LocationFloat = New DevExpress.Utils.PointFloat(311.6318!, 278.8958!)
        Me.MST_1.Name = "MST_1"
        Me.MST_1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.MST_1.SizeF = New System.Drawing.SizeF(15.0!, 20.0!)
        Me.MST_1.StylePriority.UseBorderColor = False
        Me.MST_1.StylePriority.UseBorders = False
        Me.MST_1.StylePriority.UseBorderWidth = False
        Me.MST_1.StylePriority.UseFont = False
        Me.MST_1.StylePriority.UseForeColor = False
        Me.MST_1.StylePriority.UseTextAlignment = False
        Me.MST_1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'MST_0
        '
        Me.MST_0.BorderColor = System.Drawing.Color.Gray
        Me.MST_0.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.MST_0.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MST_0.ForeColor = System.Drawing.Color.Black
        Me.MST_0.LocationFloat = New DevExpress.Utils.PointFloat(294.9525!, 278.8958!)
        Me.MST_0.Name = "MST_0"
        Me.MST_0.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.MST_0.SizeF = New System.Drawing.SizeF(15.67923!, 20.0!)
        Me.MST_0.StylePriority.UseBorderColor = False
        Me.MST_0.StylePriority.UseBorders = False
        Me.MST_0.StylePriority.UseBorderWidth = False
        Me.MST_0.StylePriority.UseFont = False
        Me.MST_0.StylePriority.UseForeColor = False
        Me.MST_0.StylePriority.UseTextAlignment = False
        Me.MST_0.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'MST_3
        '
        Me.MST_3.BorderColor = System.Drawing.Color.Gray
        Me.MST_3.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.MST_3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MST_3.ForeColor = System.Drawing.Color.Black
        Me.MST_3.LocationFloat = New DevExpress.Utils.PointFloat(346.9235!, 278.8958!)
        Me.MST_3.Name = "MST_3"
        Me.MST_3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.MST_3.SizeF = New System.Drawing.SizeF(15.0!, 20.0!)
        Me.MST_3.StylePriority.UseBorderColor = False
        Me.MST_3.StylePriority.UseBorders = False
        Me.MST_3.StylePriority.UseBorderWidth = False
        Me.MST_3.StylePriority.UseFont = False
        Me.MST_3.StylePriority.UseForeColor = False
        Me.MST_3.StylePriority.UseTextAlignment = False
        Me.MST_3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'MST_6
        '
        Me.MST_6.BorderColor = System.Drawing.Color.Gray
        Me.MST_6.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.MST_6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MST_6.ForeColor = System.Drawing.Color.Black
        Me.MST_6.LocationFloat = New DevExpress.Utils.PointFloat(396.6847!, 278.8958!)
        Me.MST_6.Name = "MST_6"
        Me.MST_6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.MST_6.SizeF = New System.Drawing.SizeF(15.0!, 20.0!)
        Me.MST_6.StylePriority.UseBorderColor = False
        Me.MST_6.StylePriority.UseBorders = False
        Me.MST_6.StylePriority.UseBorderWidth = False
        Me.MST_6.StylePriority.UseFont = False
        Me.MST_6.StylePriority.UseForeColor = False
        Me.MST_6.StylePriority.UseTextAlignment = False
        Me.MST_6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'MST_5
        '
        Me.MST_5.BorderColor = System.Drawing.Color.Gray
        Me.MST_5.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.MST_5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MST_5.ForeColor = System.Drawing.Color.Black
        Me.MST_5.LocationFloat = New DevExpress.Utils.PointFloat(380.1733!, 278.8958!)
        Me.MST_5.Name = "MST_5"
        Me.MST_5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.MST_5.SizeF = New System.Drawing.SizeF(15.0!, 20.0!)
        Me.MST_5.StylePriority.UseBorderColor = False
        Me.MST_5.StylePriority.UseBorders = False
        Me.MST_5.StylePriority.UseBorderWidth = False
        Me.MST_5.StylePriority.UseFont = False
        Me.MST_5.StylePriority.UseForeColor = False
        Me.MST_5.StylePriority.UseTextAlignment = False
        Me.MST_5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'MST_4
        '
        Me.MST_4.BorderColor = System.Drawing.Color.Gray
        Me.MST_4.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.MST_4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MST_4.ForeColor = System.Drawing.Color.Black
        Me.MST_4.LocationFloat = New DevExpress.Utils.PointFloat(363.4941!, 278.8958!)
        Me.MST_4.Name = "MST_4"
        Me.MST_4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.MST_4.SizeF = New System.Drawing.SizeF(15.0!, 20.0!)
        Me.MST_4.StylePriority.UseBorderColor = False
        Me.MST_4.StylePriority.UseBorders = False
        Me.MST_4.StylePriority.UseBorderWidth = False
        Me.MST_4.StylePriority.UseFont = False
        Me.MST_4.StylePriority.UseForeColor = False
        Me.MST_4.StylePriority.UseTextAlignment = False
        Me.MST_4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel11
        '
        Me.XrLabel11.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel11.ForeColor = System.Drawing.Color.Black
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(195.0417!, 232.9792!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(284.8333!, 20.0!)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseForeColor = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "(Name of the income paying organization)"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel11.WordWrap = False
        '
        'XrLabel8
        '
        Me.XrLabel8.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel8.ForeColor = System.Drawing.Color.Black
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(4.000012!, 232.9792!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(191.0417!, 20.0!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseForeColor = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "[01] Tên tổ chức trả thu nhập"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel8.WordWrap = False
        '
        'TEN_CONGTY2
        '
        Me.TEN_CONGTY2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEN_CONGTY2.ForeColor = System.Drawing.Color.Black
        Me.TEN_CONGTY2.LocationFloat = New DevExpress.Utils.PointFloat(4.529158!, 252.9791!)
        Me.TEN_CONGTY2.Name = "TEN_CONGTY2"
        Me.TEN_CONGTY2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.TEN_CONGTY2.SizeF = New System.Drawing.SizeF(751.4922!, 24.91669!)
        Me.TEN_CONGTY2.StylePriority.UseFont = False
        Me.TEN_CONGTY2.StylePriority.UseForeColor = False
        Me.TEN_CONGTY2.StylePriority.UseTextAlignment = False
        Me.TEN_CONGTY2.Text = "CÔNG TY CỔ PHẦN PHÁT TRIỂN CÔNG NGHỆ ELROREX"
        Me.TEN_CONGTY2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel3
        '
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.ForeColor = System.Drawing.Color.Black
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(316.0!, 210.5625!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(330.3212!, 21.41667!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseForeColor = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "(Information of the income paying organization)"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel3.WordWrap = False
        '
        'XrLabel10
        '
        Me.XrLabel10.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel10.ForeColor = System.Drawing.Color.Black
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(610.4473!, 51.75017!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(29.04169!, 22.0!)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseForeColor = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        Me.XrLabel10.Text = "Số"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'KyHieu_HoaDon
        '
        Me.KyHieu_HoaDon.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KyHieu_HoaDon.ForeColor = System.Drawing.Color.Black
        Me.KyHieu_HoaDon.LocationFloat = New DevExpress.Utils.PointFloat(685.7749!, 30.37515!)
        Me.KyHieu_HoaDon.Name = "KyHieu_HoaDon"
        Me.KyHieu_HoaDon.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.KyHieu_HoaDon.SizeF = New System.Drawing.SizeF(71.2251!, 21.99999!)
        Me.KyHieu_HoaDon.StylePriority.UseFont = False
        Me.KyHieu_HoaDon.StylePriority.UseForeColor = False
        Me.KyHieu_HoaDon.StylePriority.UseTextAlignment = False
        Me.KyHieu_HoaDon.Text = "AD/2022/E"
        Me.KyHieu_HoaDon.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'So_HoaDon
        '
        Me.So_HoaDon.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.So_HoaDon.ForeColor = System.Drawing.Color.Black
        Me.So_HoaDon.LocationFloat = New DevExpress.Utils.PointFloat(674.6636!, 50.37516!)
        Me.So_HoaDon.Name = "So_HoaDon"
        Me.So_HoaDon.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.So_HoaDon.SizeF = New System.Drawing.SizeF(81.18079!, 22.0!)
        Me.So_HoaDon.StylePriority.UseFont = False
        Me.So_HoaDon.StylePriority.UseForeColor = False
        Me.So_HoaDon.StylePriority.UseTextAlignment = False
        Me.So_HoaDon.Text = "00000000"
        Me.So_HoaDon.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel41
        '
        Me.XrLabel41.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel41.ForeColor = System.Drawing.Color.Black
        Me.XrLabel41.LocationFloat = New DevExpress.Utils.PointFloat(639.224!, 51.75017!)
        Me.XrLabel41.Name = "XrLabel41"
        Me.XrLabel41.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel41.SizeF = New System.Drawing.SizeF(35.43958!, 22.0!)
        Me.XrLabel41.StylePriority.UseFont = False
        Me.XrLabel41.StylePriority.UseForeColor = False
        Me.XrLabel41.StylePriority.UseTextAlignment = False
        Me.XrLabel41.Text = "(No):"
        Me.XrLabel41.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel17
        '
        Me.XrLabel17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel17.ForeColor = System.Drawing.Color.Black
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(619.2239!, 31.37511!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(67.55096!, 21.99999!)
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.StylePriority.UseForeColor = False
        Me.XrLabel17.StylePriority.UseTextAlignment = False
        Me.XrLabel17.Text = "(Series No):"
        Me.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Lbl_Mau_HoaDon2
        '
        Me.Lbl_Mau_HoaDon2.AutoWidth = True
        Me.Lbl_Mau_HoaDon2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Mau_HoaDon2.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Mau_HoaDon2.LocationFloat = New DevExpress.Utils.PointFloat(621.2241!, 11.08346!)
        Me.Lbl_Mau_HoaDon2.Name = "Lbl_Mau_HoaDon2"
        Me.Lbl_Mau_HoaDon2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Mau_HoaDon2.SizeF = New System.Drawing.SizeF(64.55084!, 21.99999!)
        Me.Lbl_Mau_HoaDon2.StylePriority.UseFont = False
        Me.Lbl_Mau_HoaDon2.StylePriority.UseForeColor = False
        Me.Lbl_Mau_HoaDon2.StylePriority.UseTextAlignment = False
        Me.Lbl_Mau_HoaDon2.Text = "(Form No):"
        Me.Lbl_Mau_HoaDon2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel6
        '
        Me.XrLabel6.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel6.ForeColor = System.Drawing.Color.Black
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(567.4889!, 11.08346!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(55.0!, 22.0!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseForeColor = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "Mẫu số"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel7
        '
        Me.XrLabel7.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel7.ForeColor = System.Drawing.Color.Black
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(564.489!, 31.37511!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(56.73505!, 21.99999!)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseForeColor = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "Ký hiệu"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Mau_HoaDon
        '
        Me.Mau_HoaDon.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mau_HoaDon.ForeColor = System.Drawing.Color.Black
        Me.Mau_HoaDon.LocationFloat = New DevExpress.Utils.PointFloat(683.7749!, 10.0835!)
        Me.Mau_HoaDon.Name = "Mau_HoaDon"
        Me.Mau_HoaDon.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Mau_HoaDon.SizeF = New System.Drawing.SizeF(71.71497!, 22.0!)
        Me.Mau_HoaDon.StylePriority.UseFont = False
        Me.Mau_HoaDon.StylePriority.UseForeColor = False
        Me.Mau_HoaDon.StylePriority.UseTextAlignment = False
        Me.Mau_HoaDon.Text = "CTT56"
        Me.Mau_HoaDon.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine1
        '
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(271.9524!, 95.58333!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(219.7917!, 2.0!)
        '
        'XrLabel9
        '
        Me.XrLabel9.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel9.ForeColor = System.Drawing.Color.Black
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(215.0307!, 50.37503!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(338.4052!, 24.91671!)
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseForeColor = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "SOCIALIST REPUBLIC OF VIETNAM"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel4
        '
        Me.XrLabel4.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel4.ForeColor = System.Drawing.Color.Black
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(215.0307!, 74.29175!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(338.4052!, 18.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseForeColor = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "Independence - Freedom - Happiness"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Txt_So_BienBan
        '
        Me.Txt_So_BienBan.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_So_BienBan.ForeColor = System.Drawing.Color.Black
        Me.Txt_So_BienBan.LocationFloat = New DevExpress.Utils.PointFloat(86.60321!, 165.4168!)
        Me.Txt_So_BienBan.Name = "Txt_So_BienBan"
        Me.Txt_So_BienBan.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_So_BienBan.SizeF = New System.Drawing.SizeF(573.6768!, 18.0!)
        Me.Txt_So_BienBan.StylePriority.UseFont = False
        Me.Txt_So_BienBan.StylePriority.UseForeColor = False
        Me.Txt_So_BienBan.StylePriority.UseTextAlignment = False
        Me.Txt_So_BienBan.Text = "CERTIFICATE OF PERSONAL INCOME TAX WITHHOILDING"
        Me.Txt_So_BienBan.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Txt_So_BienBan.WordWrap = False
        '
        'XrLabel5
        '
        Me.XrLabel5.Font = New System.Drawing.Font("Times New Roman", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel5.ForeColor = System.Drawing.Color.Black
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(86.25403!, 140.5001!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(574.0259!, 24.91671!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseForeColor = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "CHỨNG TỪ KHẤU TRỪ THUẾ THU NHẬP CÁ NHÂN"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel16
        '
        Me.XrLabel16.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel16.ForeColor = System.Drawing.Color.Black
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(4.000012!, 278.8958!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(105.0!, 20.0!)
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UseForeColor = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        Me.XrLabel16.Text = "[02] Mã số thuế"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel16.WordWrap = False
        '
        'Lbl_Diachi_CTy
        '
        Me.Lbl_Diachi_CTy.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Diachi_CTy.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Diachi_CTy.LocationFloat = New DevExpress.Utils.PointFloat(4.000012!, 300.4792!)
        Me.Lbl_Diachi_CTy.Name = "Lbl_Diachi_CTy"
        Me.Lbl_Diachi_CTy.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Diachi_CTy.SizeF = New System.Drawing.SizeF(88.17693!, 20.0!)
        Me.Lbl_Diachi_CTy.StylePriority.UseFont = False
        Me.Lbl_Diachi_CTy.StylePriority.UseForeColor = False
        Me.Lbl_Diachi_CTy.StylePriority.UseTextAlignment = False
        Me.Lbl_Diachi_CTy.Text = "[03] Địa chỉ"
        Me.Lbl_Diachi_CTy.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_Diachi_CTy.WordWrap = False
        '
        'TEN_CONGTY
        '
        Me.TEN_CONGTY.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEN_CONGTY.ForeColor = System.Drawing.Color.Black
        Me.TEN_CONGTY.LocationFloat = New DevExpress.Utils.PointFloat(16.37499!, 13.16675!)
        Me.TEN_CONGTY.Name = "TEN_CONGTY"
        Me.TEN_CONGTY.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.TEN_CONGTY.SizeF = New System.Drawing.SizeF(160.0!, 108.25!)
        Me.TEN_CONGTY.StylePriority.UseFont = False
        Me.TEN_CONGTY.StylePriority.UseForeColor = False
        Me.TEN_CONGTY.StylePriority.UseTextAlignment = False
        Me.TEN_CONGTY.Text = "DOANH NGHIỆP MẪU SAO MAI"
        Me.TEN_CONGTY.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'TEL_CONGTY
        '
        Me.TEL_CONGTY.AutoWidth = True
        Me.TEL_CONGTY.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEL_CONGTY.ForeColor = System.Drawing.Color.Black
        Me.TEL_CONGTY.LocationFloat = New DevExpress.Utils.PointFloat(247.8855!, 321.4792!)
        Me.TEL_CONGTY.Name = "TEL_CONGTY"
        Me.TEL_CONGTY.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.TEL_CONGTY.SizeF = New System.Drawing.SizeF(270.6586!, 20.0!)
        Me.TEL_CONGTY.StylePriority.UseFont = False
        Me.TEL_CONGTY.StylePriority.UseForeColor = False
        Me.TEL_CONGTY.StylePriority.UseTextAlignment = False
        Me.TEL_CONGTY.Text = " "
        Me.TEL_CONGTY.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.TEL_CONGTY.WordWrap = False
        '
        'DIACHI_CONGTY
        '
        Me.DIACHI_CONGTY.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DIACHI_CONGTY.ForeColor = System.Drawing.Color.Black
        Me.DIACHI_CONGTY.LocationFloat = New DevExpress.Utils.PointFloat(156.3438!, 300.4792!)
        Me.DIACHI_CONGTY.Name = "DIACHI_CONGTY"
        Me.DIACHI_CONGTY.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.DIACHI_CONGTY.SizeF = New System.Drawing.SizeF(599.6563!, 20.0!)
        Me.DIACHI_CONGTY.StylePriority.UseFont = False
        Me.DIACHI_CONGTY.StylePriority.UseForeColor = False
        Me.DIACHI_CONGTY.StylePriority.UseTextAlignment = False
        Me.DIACHI_CONGTY.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel13
        '
        Me.XrLabel13.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel13.ForeColor = System.Drawing.Color.Black
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(3.999996!, 210.5625!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(315.0!, 21.41667!)
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UseForeColor = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        Me.XrLabel13.Text = "I. THÔNG TIN TỔ CHỨC TRẢ THU NHẬP"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel13.WordWrap = False
        '
        'XrLabel1
        '
        Me.XrLabel1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.ForeColor = System.Drawing.Color.Black
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(4.000012!, 321.4792!)
        Me.XrLabel1.Name = "XrLabel1"
    End Sub

End Class
