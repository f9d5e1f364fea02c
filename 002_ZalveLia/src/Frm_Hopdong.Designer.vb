<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Hopdong
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Hopdong))
        Me.Group_Data = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.NGAY_TAO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NGAY_HD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SO_HD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NGAY_HH = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.MST_TAO_HD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DN_TAO_HD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Txt_Memo = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.NOI_DUNG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TONG_TIEN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GHI_CHU = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DA_KY = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TEN_DATA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Cmd_DKCT = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.Chk_DaKy = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.Cmd_Them_HD = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.Cmd_Xoa_HD = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.Cmd_Chitiet = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.Cmd_TimKiem = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.Cmd_Tool_Thoat = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.Txt_MST_Ban = New DevExpress.XtraBars.BarEditItem()
        Me.Txt_MST_Ban_Temp = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.Lbl_TenCongTy = New DevExpress.XtraBars.BarStaticItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarListItem1 = New DevExpress.XtraBars.BarListItem()
        Me.Cb_Nam_TC = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        CType(Me.Group_Data, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Data.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Txt_Memo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cmd_DKCT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chk_DaKy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Txt_MST_Ban_Temp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cb_Nam_TC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Group_Data
        '
        Me.Group_Data.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_Data.AppearanceCaption.Options.UseFont = True
        Me.Group_Data.Controls.Add(Me.GridControl1)
        Me.Group_Data.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Group_Data.Location = New System.Drawing.Point(0, 79)
        Me.Group_Data.Name = "Group_Data"
        Me.Group_Data.Size = New System.Drawing.Size(1248, 460)
        Me.Group_Data.TabIndex = 1
        Me.Group_Data.Text = "Danh sách Hợp đồng đã ký"
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(2, 21)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.Cmd_DKCT, Me.Txt_Memo, Me.Chk_DaKy})
        Me.GridControl1.Size = New System.Drawing.Size(1244, 437)
        Me.GridControl1.TabIndex = 85
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.FilterPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Show
        Me.GridView1.Appearance.HeaderPanel.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridView1.Appearance.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView1.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.HeaderPanel.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridView1.AppearancePrint.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView1.ColumnPanelRowHeight = 32
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.NGAY_TAO, Me.NGAY_HD, Me.SO_HD, Me.NGAY_HH, Me.MST_TAO_HD, Me.DN_TAO_HD, Me.NOI_DUNG, Me.TONG_TIEN, Me.GHI_CHU, Me.DA_KY, Me.TEN_DATA, Me.ID})
        Me.GridView1.CustomizationFormBounds = New System.Drawing.Rectangle(1017, 416, 208, 240)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsFilter.DefaultFilterEditorView = DevExpress.XtraEditors.FilterEditorViewMode.VisualAndText
        Me.GridView1.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 22
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.NGAY_TAO, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'NGAY_TAO
        '
        Me.NGAY_TAO.Caption = "Ngày tạo"
        Me.NGAY_TAO.FieldName = "NGAY_TAO"
        Me.NGAY_TAO.Name = "NGAY_TAO"
        Me.NGAY_TAO.OptionsColumn.FixedWidth = True
        Me.NGAY_TAO.OptionsColumn.ReadOnly = True
        '
        'NGAY_HD
        '
        Me.NGAY_HD.Caption = "Ngày ký"
        Me.NGAY_HD.FieldName = "NGAY_HD"
        Me.NGAY_HD.MinWidth = 30
        Me.NGAY_HD.Name = "NGAY_HD"
        Me.NGAY_HD.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.NGAY_HD.OptionsColumn.FixedWidth = True
        Me.NGAY_HD.OptionsColumn.ReadOnly = True
        Me.NGAY_HD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.NGAY_HD.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Me.NGAY_HD.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom, "NGAY_HD", "Tổng số :")})
        Me.NGAY_HD.Visible = True
        Me.NGAY_HD.VisibleIndex = 0
        Me.NGAY_HD.Width = 80
        '
        'SO_HD
        '
        Me.SO_HD.Caption = "Số hợp đồng"
        Me.SO_HD.FieldName = "SO_HD"
        Me.SO_HD.MinWidth = 100
        Me.SO_HD.Name = "SO_HD"
        Me.SO_HD.OptionsColumn.FixedWidth = True
        Me.SO_HD.OptionsColumn.ReadOnly = True
        Me.SO_HD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.SO_HD.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "MA_HD", "{0}")})
        Me.SO_HD.Visible = True
        Me.SO_HD.VisibleIndex = 1
        Me.SO_HD.Width = 111
        '
        'NGAY_HH
        '
        Me.NGAY_HH.Caption = "Ngày hết hạn"
        Me.NGAY_HH.FieldName = "NGAY_HH"
        Me.NGAY_HH.MinWidth = 90
        Me.NGAY_HH.Name = "NGAY_HH"
        Me.NGAY_HH.OptionsColumn.FixedWidth = True
        Me.NGAY_HH.OptionsColumn.ReadOnly = True
        Me.NGAY_HH.Visible = True
        Me.NGAY_HH.VisibleIndex = 2
        Me.NGAY_HH.Width = 90
        '
        'MST_TAO_HD
        '
        Me.MST_TAO_HD.Caption = "MST bên bán"
        Me.MST_TAO_HD.FieldName = "MST_TAO_HD"
        Me.MST_TAO_HD.MinWidth = 90
        Me.MST_TAO_HD.Name = "MST_TAO_HD"
        Me.MST_TAO_HD.OptionsColumn.FixedWidth = True
        Me.MST_TAO_HD.OptionsColumn.ReadOnly = True
        Me.MST_TAO_HD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.MST_TAO_HD.Visible = True
        Me.MST_TAO_HD.VisibleIndex = 3
        Me.MST_TAO_HD.Width = 90
        '
        'DN_TAO_HD
        '
        Me.DN_TAO_HD.Caption = "Tên đơn vị bán hàng"
        Me.DN_TAO_HD.ColumnEdit = Me.Txt_Memo
        Me.DN_TAO_HD.FieldName = "DN_TAO_HD"
        Me.DN_TAO_HD.MinWidth = 200
        Me.DN_TAO_HD.Name = "DN_TAO_HD"
        Me.DN_TAO_HD.OptionsColumn.FixedWidth = True
        Me.DN_TAO_HD.OptionsColumn.ReadOnly = True
        Me.DN_TAO_HD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.DN_TAO_HD.Visible = True
        Me.DN_TAO_HD.VisibleIndex = 4
        Me.DN_TAO_HD.Width = 432
        '
        'Txt_Memo
        '
        Me.Txt_Memo.Name = "Txt_Memo"
        '
        'NOI_DUNG
        '
        Me.NOI_DUNG.Caption = "Nội dung"
        Me.NOI_DUNG.ColumnEdit = Me.Txt_Memo
        Me.NOI_DUNG.FieldName = "NOI_DUNG"
        Me.NOI_DUNG.MinWidth = 200
        Me.NOI_DUNG.Name = "NOI_DUNG"
        Me.NOI_DUNG.OptionsColumn.FixedWidth = True
        Me.NOI_DUNG.OptionsColumn.ReadOnly = True
        Me.NOI_DUNG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.NOI_DUNG.Visible = True
        Me.NOI_DUNG.VisibleIndex = 5
        Me.NOI_DUNG.Width = 330
        '
        'TONG_TIEN
        '
        Me.TONG_TIEN.AppearanceCell.Options.UseTextOptions = True
        Me.TONG_TIEN.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TONG_TIEN.Caption = "Tổng tiền"
        Me.TONG_TIEN.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TONG_TIEN.FieldName = "TONG_TIEN"
        Me.TONG_TIEN.Name = "TONG_TIEN"
        Me.TONG_TIEN.OptionsColumn.FixedWidth = True
        Me.TONG_TIEN.OptionsColumn.ReadOnly = True
        Me.TONG_TIEN.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "TONG_TIEN", "{0:n0}")})
        Me.TONG_TIEN.Visible = True
        Me.TONG_TIEN.VisibleIndex = 6
        Me.TONG_TIEN.Width = 106
        '
        'GHI_CHU
        '
        Me.GHI_CHU.Caption = "Ghi chú"
        Me.GHI_CHU.FieldName = "GHI_CHU"
        Me.GHI_CHU.MinWidth = 120
        Me.GHI_CHU.Name = "GHI_CHU"
        Me.GHI_CHU.OptionsColumn.FixedWidth = True
        Me.GHI_CHU.Visible = True
        Me.GHI_CHU.VisibleIndex = 7
        Me.GHI_CHU.Width = 300
        '
        'DA_KY
        '
        Me.DA_KY.Caption = "Đã ký"
        Me.DA_KY.FieldName = "DA_KY"
        Me.DA_KY.MinWidth = 40
        Me.DA_KY.Name = "DA_KY"
        Me.DA_KY.OptionsColumn.AllowEdit = False
        Me.DA_KY.OptionsColumn.FixedWidth = True
        Me.DA_KY.Visible = True
        Me.DA_KY.VisibleIndex = 8
        Me.DA_KY.Width = 44
        '
        'TEN_DATA
        '
        Me.TEN_DATA.Caption = "Tên data"
        Me.TEN_DATA.FieldName = "TEN_DATA"
        Me.TEN_DATA.MinWidth = 80
        Me.TEN_DATA.Name = "TEN_DATA"
        Me.TEN_DATA.OptionsColumn.FixedWidth = True
        Me.TEN_DATA.OptionsColumn.ReadOnly = True
        '
        'ID
        '
        Me.ID.Caption = "ID"
        Me.ID.FieldName = "ID"
        Me.ID.Name = "ID"
        Me.ID.OptionsColumn.FixedWidth = True
        Me.ID.OptionsColumn.ReadOnly = True
        '
        'Cmd_DKCT
        '
        Me.Cmd_DKCT.AutoHeight = False
        Me.Cmd_DKCT.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.Insert), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.Cmd_DKCT.Name = "Cmd_DKCT"
        '
        'Chk_DaKy
        '
        Me.Chk_DaKy.AutoHeight = False
        Me.Chk_DaKy.Name = "Chk_DaKy"
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1, Me.Bar2, Me.Bar3})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.Cmd_Them_HD, Me.Cmd_Xoa_HD, Me.Cmd_Tool_Thoat, Me.Cmd_TimKiem, Me.BarListItem1, Me.Lbl_TenCongTy, Me.Cmd_Chitiet, Me.BarStaticItem1, Me.Txt_MST_Ban})
        Me.BarManager1.MainMenu = Me.Bar2
        Me.BarManager1.MaxItemId = 12
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.Cb_Nam_TC, Me.Txt_MST_Ban_Temp})
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 1
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.Text = "Tools"
        Me.Bar1.Visible = False
        '
        'Bar2
        '
        Me.Bar2.BarName = "Main menu"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.Cmd_Them_HD, DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu), New DevExpress.XtraBars.LinkPersistInfo(Me.Cmd_Xoa_HD, True), New DevExpress.XtraBars.LinkPersistInfo(Me.Cmd_Chitiet, True), New DevExpress.XtraBars.LinkPersistInfo(Me.Cmd_TimKiem, True), New DevExpress.XtraBars.LinkPersistInfo(Me.Cmd_Tool_Thoat, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem1, True), New DevExpress.XtraBars.LinkPersistInfo(Me.Txt_MST_Ban)})
        Me.Bar2.OptionsBar.MultiLine = True
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Main menu"
        '
        'Cmd_Them_HD
        '
        Me.Cmd_Them_HD.Caption = "&Tải lại hợp đồng"
        Me.Cmd_Them_HD.Id = 0
        Me.Cmd_Them_HD.LargeGlyph = CType(resources.GetObject("Cmd_Them_HD.LargeGlyph"), System.Drawing.Image)
        Me.Cmd_Them_HD.Name = "Cmd_Them_HD"
        '
        'Cmd_Xoa_HD
        '
        Me.Cmd_Xoa_HD.Caption = "&Xóa hợp đồng"
        Me.Cmd_Xoa_HD.Id = 1
        Me.Cmd_Xoa_HD.LargeGlyph = CType(resources.GetObject("Cmd_Xoa_HD.LargeGlyph"), System.Drawing.Image)
        Me.Cmd_Xoa_HD.Name = "Cmd_Xoa_HD"
        Me.Cmd_Xoa_HD.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'Cmd_Chitiet
        '
        Me.Cmd_Chitiet.Caption = "Chi tiết hợp đồng"
        Me.Cmd_Chitiet.Id = 8
        Me.Cmd_Chitiet.LargeGlyph = CType(resources.GetObject("Cmd_Chitiet.LargeGlyph"), System.Drawing.Image)
        Me.Cmd_Chitiet.Name = "Cmd_Chitiet"
        '
        'Cmd_TimKiem
        '
        Me.Cmd_TimKiem.Caption = "Tìm &kiếm"
        Me.Cmd_TimKiem.Id = 3
        Me.Cmd_TimKiem.LargeGlyph = CType(resources.GetObject("Cmd_TimKiem.LargeGlyph"), System.Drawing.Image)
        Me.Cmd_TimKiem.Name = "Cmd_TimKiem"
        '
        'Cmd_Tool_Thoat
        '
        Me.Cmd_Tool_Thoat.Caption = "Th&oát"
        Me.Cmd_Tool_Thoat.Id = 2
        Me.Cmd_Tool_Thoat.LargeGlyph = CType(resources.GetObject("Cmd_Tool_Thoat.LargeGlyph"), System.Drawing.Image)
        Me.Cmd_Tool_Thoat.Name = "Cmd_Tool_Thoat"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "MST bên bán :"
        Me.BarStaticItem1.Id = 10
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'Txt_MST_Ban
        '
        Me.Txt_MST_Ban.Edit = Me.Txt_MST_Ban_Temp
        Me.Txt_MST_Ban.EditValue = "0123456789"
        Me.Txt_MST_Ban.Id = 11
        Me.Txt_MST_Ban.Name = "Txt_MST_Ban"
        Me.Txt_MST_Ban.Width = 80
        '
        'Txt_MST_Ban_Temp
        '
        Me.Txt_MST_Ban_Temp.AutoHeight = False
        Me.Txt_MST_Ban_Temp.Name = "Txt_MST_Ban_Temp"
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.Lbl_TenCongTy)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'Lbl_TenCongTy
        '
        Me.Lbl_TenCongTy.Caption = "Công ty ElroRex"
        Me.Lbl_TenCongTy.Id = 5
        Me.Lbl_TenCongTy.Name = "Lbl_TenCongTy"
        Me.Lbl_TenCongTy.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1248, 79)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 539)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1248, 25)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 79)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 460)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1248, 79)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 460)
        '
        'BarListItem1
        '
        Me.BarListItem1.Caption = "MST:"
        Me.BarListItem1.Id = 4
        Me.BarListItem1.Name = "BarListItem1"
        '
        'Cb_Nam_TC
        '
        Me.Cb_Nam_TC.AutoHeight = False
        Me.Cb_Nam_TC.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Cb_Nam_TC.Name = "Cb_Nam_TC"
        '
        'Frm_Hopdong
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1248, 564)
        Me.Controls.Add(Me.Group_Data)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.Name = "Frm_Hopdong"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Thông tin hợp đồng điện tử"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Group_Data, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Group_Data.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Txt_Memo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cmd_DKCT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chk_DaKy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Txt_MST_Ban_Temp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cb_Nam_TC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Group_Data As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents NGAY_HD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SO_HD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents MST_TAO_HD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DN_TAO_HD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Cmd_DKCT As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents NOI_DUNG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Txt_Memo As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents Cmd_Them_HD As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents Cmd_Xoa_HD As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents Cmd_Tool_Thoat As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents TONG_TIEN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Cmd_TimKiem As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents Lbl_TenCongTy As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarListItem1 As DevExpress.XtraBars.BarListItem
    Friend WithEvents Cb_Nam_TC As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents DA_KY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Chk_DaKy As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents Cmd_Chitiet As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents GHI_CHU As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Txt_MST_Ban As DevExpress.XtraBars.BarEditItem
    Friend WithEvents Txt_MST_Ban_Temp As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents NGAY_TAO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NGAY_HH As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TEN_DATA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ID As DevExpress.XtraGrid.Columns.GridColumn
End Class
