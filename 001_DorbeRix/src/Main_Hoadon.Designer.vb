<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main_Hoadon
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main_Hoadon))
        Dim SuperToolTip53 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem54 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip54 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem55 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip25 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip29 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip20 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip38 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip48 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.RibbonMiniToolbar1 = New DevExpress.XtraBars.Ribbon.RibbonMiniToolbar(Me.components)
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.Button_Open = New DevExpress.XtraBars.BarButtonItem()
        Me.Cmd_Print_HDDT = New DevExpress.XtraBars.BarButtonItem()
        Me.Button_Thoat = New DevExpress.XtraBars.BarButtonItem()
        Me.Lbl_UserName = New DevExpress.XtraBars.BarStaticItem()
        Me.LblTendulieu = New DevExpress.XtraBars.BarStaticItem()
        Me.LblNgay = New DevExpress.XtraBars.BarStaticItem()
        Me.LblTen_DATA = New DevExpress.XtraBars.BarStaticItem()
        Me.Cmd_KyDienTu = New DevExpress.XtraBars.BarButtonItem()
        Me.Cmd_Close = New DevExpress.XtraBars.BarButtonItem()
        Me.Cmd_CapNhat = New DevExpress.XtraBars.BarButtonItem()
        Me.Cmd_Xuat_PDF = New DevExpress.XtraBars.BarButtonItem()
        Me.Cmd_XemBienBan_HoaDon = New DevExpress.XtraBars.BarButtonItem()
        Me.Cmd_Xuat_PDF_BB = New DevExpress.XtraBars.BarButtonItem()
        Me.Cmd_In_BBan = New DevExpress.XtraBars.BarButtonItem()
        Me.Cmd_Xuat_PDF_ChuyenDoi = New DevExpress.XtraBars.BarButtonItem()
        Me.Cmd_Xuat_PDF_KhongSoKhong = New DevExpress.XtraBars.BarButtonItem()
        Me.Cmd_View_PDF = New DevExpress.XtraBars.BarButtonItem()
        Me.Rib_Dulieu = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.Rib_Open = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.Rib_Close = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.Rib_In_HoaDon = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.Rib_PDF = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.Rib_KyDienTu = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.Rib_XemBienBan = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.Rib_CapNhat = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.Rib_KT_Thoat = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.Cmd_Xuat_XML = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageCollection1
        '
        Me.ImageCollection1.ImageSize = New System.Drawing.Size(32, 32)
        Me.ImageCollection1.ImageStream = CType(resources.GetObject("ImageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection1.Images.SetKeyName(0, "Vietnam-Flag.png")
        Me.ImageCollection1.Images.SetKeyName(1, "United Kingdom.png")
        Me.ImageCollection1.Images.SetKeyName(2, "world (1).png")
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.AppearancesBar.ItemsFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.BarAndDockingController1.LookAndFeel.SkinName = "Office 2010 Silver"
        Me.BarAndDockingController1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BarAndDockingController1.PropertiesBar.AllowLinkLighting = False
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 661)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1177, 32)
        Me.RibbonStatusBar.Visible = False
        '
        'RibbonControl
        '
        Me.RibbonControl.ApplicationIcon = CType(resources.GetObject("RibbonControl.ApplicationIcon"), System.Drawing.Bitmap)
        Me.RibbonControl.AutoSizeItems = True
        Me.RibbonControl.Controller = Me.BarAndDockingController1
        Me.RibbonControl.Cursor = System.Windows.Forms.Cursors.Hand
        '
        '
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.ExpandCollapseItem.Name = ""
        Me.RibbonControl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.Button_Open, Me.Cmd_Print_HDDT, Me.Button_Thoat, Me.Lbl_UserName, Me.LblTendulieu, Me.LblNgay, Me.LblTen_DATA, Me.Cmd_KyDienTu, Me.Cmd_Close, Me.Cmd_CapNhat, Me.Cmd_Xuat_PDF, Me.Cmd_XemBienBan_HoaDon, Me.Cmd_Xuat_PDF_BB, Me.Cmd_In_BBan, Me.Cmd_Xuat_PDF_ChuyenDoi, Me.Cmd_Xuat_PDF_KhongSoKhong, Me.Cmd_View_PDF, Me.Cmd_Xuat_XML})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.Margin = New System.Windows.Forms.Padding(2)
        Me.RibbonControl.MaxItemId = 349
        Me.RibbonControl.MiniToolbars.Add(Me.RibbonMiniToolbar1)
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.Rib_Dulieu})
        Me.RibbonControl.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Hide
        Me.RibbonControl.ShowToolbarCustomizeItem = False
        Me.RibbonControl.Size = New System.Drawing.Size(1177, 145)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonControl.Toolbar.ShowCustomizeItem = False
        '
        'Button_Open
        '
        Me.Button_Open.AllowRightClickInMenu = False
        Me.Button_Open.Caption = "Mở hóa đơn điện tử"
        Me.Button_Open.CloseSubMenuOnClick = False
        Me.Button_Open.Glyph = CType(resources.GetObject("Button_Open.Glyph"), System.Drawing.Image)
        Me.Button_Open.Id = 1
        Me.Button_Open.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys))
        Me.Button_Open.LargeGlyph = CType(resources.GetObject("Button_Open.LargeGlyph"), System.Drawing.Image)
        Me.Button_Open.Name = "Button_Open"
        ToolTipItem54.Text = "Ctrl + O"
        SuperToolTip53.Items.Add(ToolTipItem54)
        Me.Button_Open.SuperTip = SuperToolTip53
        '
        'Cmd_Print_HDDT
        '
        Me.Cmd_Print_HDDT.Caption = "In hóa đơn điện tử"
        Me.Cmd_Print_HDDT.Enabled = False
        Me.Cmd_Print_HDDT.Id = 19
        Me.Cmd_Print_HDDT.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys))
        Me.Cmd_Print_HDDT.LargeGlyph = CType(resources.GetObject("Cmd_Print_HDDT.LargeGlyph"), System.Drawing.Image)
        Me.Cmd_Print_HDDT.LargeWidth = 80
        Me.Cmd_Print_HDDT.Name = "Cmd_Print_HDDT"
        ToolTipItem55.Text = "Ctrl + P"
        SuperToolTip54.Items.Add(ToolTipItem55)
        Me.Cmd_Print_HDDT.SuperTip = SuperToolTip54
        '
        'Button_Thoat
        '
        Me.Button_Thoat.Caption = "Thoát"
        Me.Button_Thoat.Glyph = CType(resources.GetObject("Button_Thoat.Glyph"), System.Drawing.Image)
        Me.Button_Thoat.Id = 24
        Me.Button_Thoat.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys))
        Me.Button_Thoat.LargeGlyph = CType(resources.GetObject("Button_Thoat.LargeGlyph"), System.Drawing.Image)
        Me.Button_Thoat.LargeWidth = 70
        Me.Button_Thoat.Name = "Button_Thoat"
        ToolTipItem1.Text = "Ctrl + T"
        SuperToolTip25.Items.Add(ToolTipItem1)
        Me.Button_Thoat.SuperTip = SuperToolTip25
        '
        'Lbl_UserName
        '
        Me.Lbl_UserName.Caption = " "
        Me.Lbl_UserName.Id = 116
        Me.Lbl_UserName.Name = "Lbl_UserName"
        Me.Lbl_UserName.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'LblTendulieu
        '
        Me.LblTendulieu.Id = 126
        Me.LblTendulieu.Name = "LblTendulieu"
        Me.LblTendulieu.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'LblNgay
        '
        Me.LblNgay.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.LblNgay.Caption = "Hôm nay : 22/05/2013  |"
        Me.LblNgay.Id = 127
        Me.LblNgay.Name = "LblNgay"
        Me.LblNgay.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'LblTen_DATA
        '
        Me.LblTen_DATA.Caption = "ELVOVIO"
        Me.LblTen_DATA.Id = 150
        Me.LblTen_DATA.Name = "LblTen_DATA"
        Me.LblTen_DATA.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'Cmd_KyDienTu
        '
        Me.Cmd_KyDienTu.Caption = "Ký số hóa đơn điện tử"
        Me.Cmd_KyDienTu.Enabled = False
        Me.Cmd_KyDienTu.Id = 314
        Me.Cmd_KyDienTu.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.K), System.Windows.Forms.Keys))
        Me.Cmd_KyDienTu.LargeGlyph = CType(resources.GetObject("Cmd_KyDienTu.LargeGlyph"), System.Drawing.Image)
        Me.Cmd_KyDienTu.LargeWidth = 70
        Me.Cmd_KyDienTu.Name = "Cmd_KyDienTu"
        ToolTipItem2.Text = "Ctrl + K"
        SuperToolTip29.Items.Add(ToolTipItem2)
        Me.Cmd_KyDienTu.SuperTip = SuperToolTip29
        '
        'Cmd_Close
        '
        Me.Cmd_Close.Caption = "Đóng hóa đơn điện tử"
        Me.Cmd_Close.Enabled = False
        Me.Cmd_Close.Id = 337
        Me.Cmd_Close.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys))
        Me.Cmd_Close.LargeGlyph = CType(resources.GetObject("Cmd_Close.LargeGlyph"), System.Drawing.Image)
        Me.Cmd_Close.Name = "Cmd_Close"
        ToolTipItem3.Text = "Ctrl + Q"
        SuperToolTip20.Items.Add(ToolTipItem3)
        Me.Cmd_Close.SuperTip = SuperToolTip20
        '
        'Cmd_CapNhat
        '
        Me.Cmd_CapNhat.Caption = "Cập nhật Exe mới"
        Me.Cmd_CapNhat.Id = 338
        Me.Cmd_CapNhat.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys))
        Me.Cmd_CapNhat.LargeGlyph = Global.DorbeRix.My.Resources.Resources.ElroRex_48
        Me.Cmd_CapNhat.Name = "Cmd_CapNhat"
        ToolTipItem4.Text = "Ctrl + E"
        SuperToolTip38.Items.Add(ToolTipItem4)
        Me.Cmd_CapNhat.SuperTip = SuperToolTip38
        '
        'Cmd_Xuat_PDF
        '
        Me.Cmd_Xuat_PDF.Caption = "Xuất hóa đơn điện tử file PDF"
        Me.Cmd_Xuat_PDF.Enabled = False
        Me.Cmd_Xuat_PDF.Id = 339
        Me.Cmd_Xuat_PDF.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys))
        Me.Cmd_Xuat_PDF.LargeGlyph = CType(resources.GetObject("Cmd_Xuat_PDF.LargeGlyph"), System.Drawing.Image)
        Me.Cmd_Xuat_PDF.Name = "Cmd_Xuat_PDF"
        ToolTipItem5.Text = "Ctrl+ F"
        SuperToolTip48.Items.Add(ToolTipItem5)
        Me.Cmd_Xuat_PDF.SuperTip = SuperToolTip48
        '
        'Cmd_XemBienBan_HoaDon
        '
        Me.Cmd_XemBienBan_HoaDon.Caption = "Xem biên bản"
        Me.Cmd_XemBienBan_HoaDon.Id = 340
        Me.Cmd_XemBienBan_HoaDon.LargeGlyph = CType(resources.GetObject("Cmd_XemBienBan_HoaDon.LargeGlyph"), System.Drawing.Image)
        Me.Cmd_XemBienBan_HoaDon.LargeWidth = 80
        Me.Cmd_XemBienBan_HoaDon.Name = "Cmd_XemBienBan_HoaDon"
        '
        'Cmd_Xuat_PDF_BB
        '
        Me.Cmd_Xuat_PDF_BB.Caption = "Xuất biên bản PDF"
        Me.Cmd_Xuat_PDF_BB.Id = 342
        Me.Cmd_Xuat_PDF_BB.LargeGlyph = CType(resources.GetObject("Cmd_Xuat_PDF_BB.LargeGlyph"), System.Drawing.Image)
        Me.Cmd_Xuat_PDF_BB.LargeWidth = 70
        Me.Cmd_Xuat_PDF_BB.Name = "Cmd_Xuat_PDF_BB"
        '
        'Cmd_In_BBan
        '
        Me.Cmd_In_BBan.Caption = "In biên bản"
        Me.Cmd_In_BBan.Id = 344
        Me.Cmd_In_BBan.LargeGlyph = CType(resources.GetObject("Cmd_In_BBan.LargeGlyph"), System.Drawing.Image)
        Me.Cmd_In_BBan.LargeWidth = 70
        Me.Cmd_In_BBan.Name = "Cmd_In_BBan"
        '
        'Cmd_Xuat_PDF_ChuyenDoi
        '
        Me.Cmd_Xuat_PDF_ChuyenDoi.Caption = "Xuất hóa đơn điện tử chuyển đổi file PDF"
        Me.Cmd_Xuat_PDF_ChuyenDoi.Enabled = False
        Me.Cmd_Xuat_PDF_ChuyenDoi.Id = 345
        Me.Cmd_Xuat_PDF_ChuyenDoi.LargeGlyph = CType(resources.GetObject("Cmd_Xuat_PDF_ChuyenDoi.LargeGlyph"), System.Drawing.Image)
        Me.Cmd_Xuat_PDF_ChuyenDoi.Name = "Cmd_Xuat_PDF_ChuyenDoi"
        '
        'Cmd_Xuat_PDF_KhongSoKhong
        '
        Me.Cmd_Xuat_PDF_KhongSoKhong.Caption = "Số hóa đơn không hiển thị số 000000"
        Me.Cmd_Xuat_PDF_KhongSoKhong.Enabled = False
        Me.Cmd_Xuat_PDF_KhongSoKhong.Glyph = CType(resources.GetObject("Cmd_Xuat_PDF_KhongSoKhong.Glyph"), System.Drawing.Image)
        Me.Cmd_Xuat_PDF_KhongSoKhong.Id = 346
        Me.Cmd_Xuat_PDF_KhongSoKhong.LargeGlyph = CType(resources.GetObject("Cmd_Xuat_PDF_KhongSoKhong.LargeGlyph"), System.Drawing.Image)
        Me.Cmd_Xuat_PDF_KhongSoKhong.Name = "Cmd_Xuat_PDF_KhongSoKhong"
        '
        'Cmd_View_PDF
        '
        Me.Cmd_View_PDF.Caption = "View hóa đơn file PDF"
        Me.Cmd_View_PDF.Enabled = False
        Me.Cmd_View_PDF.Glyph = CType(resources.GetObject("Cmd_View_PDF.Glyph"), System.Drawing.Image)
        Me.Cmd_View_PDF.Id = 347
        Me.Cmd_View_PDF.LargeGlyph = CType(resources.GetObject("Cmd_View_PDF.LargeGlyph"), System.Drawing.Image)
        Me.Cmd_View_PDF.Name = "Cmd_View_PDF"
        '
        'Rib_Dulieu
        '
        Me.Rib_Dulieu.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.Rib_Open, Me.Rib_Close, Me.Rib_In_HoaDon, Me.Rib_PDF, Me.Rib_KyDienTu, Me.Rib_XemBienBan, Me.Rib_CapNhat, Me.Rib_KT_Thoat})
        Me.Rib_Dulieu.Name = "Rib_Dulieu"
        Me.Rib_Dulieu.Text = "Hóa đơn điện tử"
        '
        'Rib_Open
        '
        Me.Rib_Open.ItemLinks.Add(Me.Button_Open)
        Me.Rib_Open.Name = "Rib_Open"
        Me.Rib_Open.ShowCaptionButton = False
        '
        'Rib_Close
        '
        Me.Rib_Close.ItemLinks.Add(Me.Cmd_Close)
        Me.Rib_Close.Name = "Rib_Close"
        Me.Rib_Close.ShowCaptionButton = False
        '
        'Rib_In_HoaDon
        '
        Me.Rib_In_HoaDon.ItemLinks.Add(Me.Cmd_Print_HDDT)
        Me.Rib_In_HoaDon.Name = "Rib_In_HoaDon"
        Me.Rib_In_HoaDon.ShowCaptionButton = False
        '
        'Rib_PDF
        '
        Me.Rib_PDF.ItemLinks.Add(Me.Cmd_View_PDF)
        Me.Rib_PDF.ItemLinks.Add(Me.Cmd_Xuat_XML)
        Me.Rib_PDF.ItemLinks.Add(Me.Cmd_Xuat_PDF)
        Me.Rib_PDF.ItemLinks.Add(Me.Cmd_Xuat_PDF_ChuyenDoi)
        Me.Rib_PDF.ItemLinks.Add(Me.Cmd_Xuat_PDF_KhongSoKhong)
        Me.Rib_PDF.Name = "Rib_PDF"
        Me.Rib_PDF.ShowCaptionButton = False
        '
        'Rib_KyDienTu
        '
        Me.Rib_KyDienTu.ItemLinks.Add(Me.Cmd_KyDienTu)
        Me.Rib_KyDienTu.Name = "Rib_KyDienTu"
        Me.Rib_KyDienTu.ShowCaptionButton = False
        '
        'Rib_XemBienBan
        '
        Me.Rib_XemBienBan.ItemLinks.Add(Me.Cmd_XemBienBan_HoaDon)
        Me.Rib_XemBienBan.ItemLinks.Add(Me.Cmd_In_BBan)
        Me.Rib_XemBienBan.ItemLinks.Add(Me.Cmd_Xuat_PDF_BB)
        Me.Rib_XemBienBan.Name = "Rib_XemBienBan"
        Me.Rib_XemBienBan.ShowCaptionButton = False
        Me.Rib_XemBienBan.Visible = False
        '
        'Rib_CapNhat
        '
        Me.Rib_CapNhat.ItemLinks.Add(Me.Cmd_CapNhat)
        Me.Rib_CapNhat.Name = "Rib_CapNhat"
        Me.Rib_CapNhat.ShowCaptionButton = False
        '
        'Rib_KT_Thoat
        '
        Me.Rib_KT_Thoat.ItemLinks.Add(Me.Button_Thoat)
        Me.Rib_KT_Thoat.Name = "Rib_KT_Thoat"
        Me.Rib_KT_Thoat.ShowCaptionButton = False
        '
        'Cmd_Xuat_XML
        '
        Me.Cmd_Xuat_XML.Caption = "Xuất hóa đơn điện tử XML"
        Me.Cmd_Xuat_XML.Enabled = False
        Me.Cmd_Xuat_XML.Id = 348
        Me.Cmd_Xuat_XML.LargeGlyph = CType(resources.GetObject("Cmd_Xuat_XML.LargeGlyph"), System.Drawing.Image)
        Me.Cmd_Xuat_XML.Name = "Cmd_Xuat_XML"
        '
        'Main_Hoadon
        '
        Me.AllowFormGlass = DevExpress.Utils.DefaultBoolean.[False]
        Me.AutoHideRibbon = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1177, 693)
        Me.Controls.Add(Me.RibbonControl)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "Main_Hoadon"
        Me.Ribbon = Me.RibbonControl
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "ElroRex Hóa đơn điện tử TT78"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RibbonMiniToolbar1 As DevExpress.XtraBars.Ribbon.RibbonMiniToolbar
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents Button_Open As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Cmd_Print_HDDT As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Button_Thoat As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Lbl_UserName As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents LblTendulieu As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents LblNgay As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents LblTen_DATA As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents Cmd_KyDienTu As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Rib_Dulieu As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents Rib_Open As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Rib_KyDienTu As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Rib_In_HoaDon As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Rib_KT_Thoat As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Cmd_Close As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Rib_Close As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Cmd_CapNhat As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Rib_CapNhat As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Cmd_Xuat_PDF As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Rib_PDF As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Cmd_XemBienBan_HoaDon As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Rib_XemBienBan As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Cmd_Xuat_PDF_BB As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Cmd_In_BBan As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Cmd_Xuat_PDF_ChuyenDoi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Cmd_Xuat_PDF_KhongSoKhong As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Cmd_View_PDF As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Cmd_Xuat_XML As DevExpress.XtraBars.BarButtonItem
End Class
