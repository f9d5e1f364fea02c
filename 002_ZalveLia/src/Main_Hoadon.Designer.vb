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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main_Hoadon))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Me.RibbonMiniToolbar1 = New DevExpress.XtraBars.Ribbon.RibbonMiniToolbar(Me.components)
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.Button_Thoat = New DevExpress.XtraBars.BarButtonItem()
        Me.Lbl_UserName = New DevExpress.XtraBars.BarStaticItem()
        Me.LblTendulieu = New DevExpress.XtraBars.BarStaticItem()
        Me.LblNgay = New DevExpress.XtraBars.BarStaticItem()
        Me.LblTen_DATA = New DevExpress.XtraBars.BarStaticItem()
        Me.Cmd_CapNhat = New DevExpress.XtraBars.BarButtonItem()
        Me.Cmd_TT_HopDong = New DevExpress.XtraBars.BarButtonItem()
        Me.Cmd_Chuyen_MST = New DevExpress.XtraBars.BarButtonItem()
        Me.Cmd_Doi_MK = New DevExpress.XtraBars.BarButtonItem()
        Me.Cmd_KySo_PDF = New DevExpress.XtraBars.BarButtonItem()
        Me.Rib_Dulieu = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.Rib_InChuyenDoi = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.Rib_CapNhat = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.Rib_KT_Thoat = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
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
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.ExpandCollapseItem.Name = ""
        Me.RibbonControl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.Button_Thoat, Me.Lbl_UserName, Me.LblTendulieu, Me.LblNgay, Me.LblTen_DATA, Me.Cmd_CapNhat, Me.Cmd_TT_HopDong, Me.Cmd_Chuyen_MST, Me.Cmd_Doi_MK, Me.Cmd_KySo_PDF})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.Margin = New System.Windows.Forms.Padding(2)
        Me.RibbonControl.MaxItemId = 344
        Me.RibbonControl.MiniToolbars.Add(Me.RibbonMiniToolbar1)
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.Rib_Dulieu})
        Me.RibbonControl.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.ShowOnMultiplePages
        Me.RibbonControl.ShowToolbarCustomizeItem = False
        Me.RibbonControl.Size = New System.Drawing.Size(1177, 145)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonControl.Toolbar.ShowCustomizeItem = False
        '
        'Button_Thoat
        '
        Me.Button_Thoat.Caption = "Thoát"
        Me.Button_Thoat.Glyph = CType(resources.GetObject("Button_Thoat.Glyph"), System.Drawing.Image)
        Me.Button_Thoat.Id = 24
        Me.Button_Thoat.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T))
        Me.Button_Thoat.LargeGlyph = CType(resources.GetObject("Button_Thoat.LargeGlyph"), System.Drawing.Image)
        Me.Button_Thoat.LargeWidth = 70
        Me.Button_Thoat.Name = "Button_Thoat"
        ToolTipItem1.Text = "Thoát chương trình ( Ctrl + T )"
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.Button_Thoat.SuperTip = SuperToolTip1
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
        'Cmd_CapNhat
        '
        Me.Cmd_CapNhat.Caption = "Cập nhật Exe mới"
        Me.Cmd_CapNhat.Id = 338
        Me.Cmd_CapNhat.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E))
        Me.Cmd_CapNhat.LargeGlyph = CType(resources.GetObject("Cmd_CapNhat.LargeGlyph"), System.Drawing.Image)
        Me.Cmd_CapNhat.Name = "Cmd_CapNhat"
        ToolTipItem2.Text = "Cập nhật phần mềm view hóa đơn điện tử mới ( Ctrl + E )"
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.Cmd_CapNhat.SuperTip = SuperToolTip2
        '
        'Cmd_TT_HopDong
        '
        Me.Cmd_TT_HopDong.Caption = "Thông tin hợp đồng điện tử"
        Me.Cmd_TT_HopDong.Id = 341
        Me.Cmd_TT_HopDong.LargeGlyph = CType(resources.GetObject("Cmd_TT_HopDong.LargeGlyph"), System.Drawing.Image)
        Me.Cmd_TT_HopDong.Name = "Cmd_TT_HopDong"
        '
        'Cmd_Chuyen_MST
        '
        Me.Cmd_Chuyen_MST.Caption = "Chuyển MST khác"
        Me.Cmd_Chuyen_MST.Id = 342
        Me.Cmd_Chuyen_MST.LargeGlyph = CType(resources.GetObject("Cmd_Chuyen_MST.LargeGlyph"), System.Drawing.Image)
        Me.Cmd_Chuyen_MST.Name = "Cmd_Chuyen_MST"
        '
        'Cmd_Doi_MK
        '
        Me.Cmd_Doi_MK.Caption = "Thay đổi mật khẩu"
        Me.Cmd_Doi_MK.Id = 343
        Me.Cmd_Doi_MK.LargeGlyph = CType(resources.GetObject("Cmd_Doi_MK.LargeGlyph"), System.Drawing.Image)
        Me.Cmd_Doi_MK.Name = "Cmd_Doi_MK"
        '
        'Cmd_KySo_PDF
        '
        Me.Cmd_KySo_PDF.Caption = "Ký file PDF"
        Me.Cmd_KySo_PDF.Id = 344
        Me.Cmd_KySo_PDF.Name = "Cmd_KySo_PDF"
        '
        'Rib_Dulieu
        '
        Me.Rib_Dulieu.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.Rib_InChuyenDoi, Me.RibbonPageGroup1, Me.RibbonPageGroup2, Me.Rib_CapNhat, Me.Rib_KT_Thoat})
        Me.Rib_Dulieu.Name = "Rib_Dulieu"
        Me.Rib_Dulieu.Text = "Hợp đồng điện tử"
        '
        'Rib_InChuyenDoi
        '
        Me.Rib_InChuyenDoi.ItemLinks.Add(Me.Cmd_TT_HopDong)
        Me.Rib_InChuyenDoi.ItemLinks.Add(Me.Cmd_KySo_PDF)
        Me.Rib_InChuyenDoi.Name = "Rib_InChuyenDoi"
        Me.Rib_InChuyenDoi.ShowCaptionButton = False
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.Cmd_Chuyen_MST)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.ShowCaptionButton = False
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.Cmd_Doi_MK)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.ShowCaptionButton = False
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
        'Main_Hoadon
        '
        Me.AllowFormGlass = DevExpress.Utils.DefaultBoolean.False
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
        Me.Text = "ElroRex Hợp đồng điện tử"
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
    Friend WithEvents Button_Thoat As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Lbl_UserName As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents LblTendulieu As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents LblNgay As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents LblTen_DATA As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents Rib_Dulieu As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents Rib_KT_Thoat As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Cmd_CapNhat As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Rib_CapNhat As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Rib_InChuyenDoi As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Cmd_TT_HopDong As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Cmd_Chuyen_MST As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Cmd_Doi_MK As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Cmd_KySo_PDF As DevExpress.XtraBars.BarButtonItem
End Class
