<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Add_Hopdong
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
        Me.Lbl_SoHD = New System.Windows.Forms.Label()
        Me.Txt_SoHD = New System.Windows.Forms.TextBox()
        Me.Lbl_NgayKy = New System.Windows.Forms.Label()
        Me.Txt_NgayKy = New System.Windows.Forms.TextBox()
        Me.Lbl_NgayHH = New System.Windows.Forms.Label()
        Me.Txt_NgayHH = New System.Windows.Forms.TextBox()
        Me.Lbl_MST_Ban = New System.Windows.Forms.Label()
        Me.Txt_MST_Ban = New System.Windows.Forms.TextBox()
        Me.Lbl_Ten_Ban = New System.Windows.Forms.Label()
        Me.Txt_Ten_Ban = New System.Windows.Forms.TextBox()
        Me.Lbl_NoiDung = New System.Windows.Forms.Label()
        Me.Txt_NoiDung = New System.Windows.Forms.TextBox()
        Me.Lbl_TongTien = New System.Windows.Forms.Label()
        Me.Txt_TongTien = New System.Windows.Forms.TextBox()
        Me.Chk_DaKy = New System.Windows.Forms.CheckBox()
        Me.Lbl_GhiChu = New System.Windows.Forms.Label()
        Me.Txt_GhiChu = New System.Windows.Forms.TextBox()
        Me.Lbl_Data = New System.Windows.Forms.Label()
        Me.Txt_Data = New System.Windows.Forms.TextBox()
        Me.Cmd_Thoat = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'Lbl_SoHD
        '
        Me.Lbl_SoHD.AutoSize = True
        Me.Lbl_SoHD.Location = New System.Drawing.Point(12, 15)
        Me.Lbl_SoHD.Name = "Lbl_SoHD"
        Me.Lbl_SoHD.TabIndex = 0
        Me.Lbl_SoHD.Text = "Số hợp đồng"
        '
        'Txt_SoHD
        '
        Me.Txt_SoHD.Location = New System.Drawing.Point(140, 12)
        Me.Txt_SoHD.Name = "Txt_SoHD"
        Me.Txt_SoHD.ReadOnly = True
        Me.Txt_SoHD.Size = New System.Drawing.Size(420, 21)
        Me.Txt_SoHD.TabIndex = 1
        '
        'Lbl_NgayKy
        '
        Me.Lbl_NgayKy.AutoSize = True
        Me.Lbl_NgayKy.Location = New System.Drawing.Point(12, 44)
        Me.Lbl_NgayKy.Name = "Lbl_NgayKy"
        Me.Lbl_NgayKy.TabIndex = 2
        Me.Lbl_NgayKy.Text = "Ngày ký"
        '
        'Txt_NgayKy
        '
        Me.Txt_NgayKy.Location = New System.Drawing.Point(140, 41)
        Me.Txt_NgayKy.Name = "Txt_NgayKy"
        Me.Txt_NgayKy.ReadOnly = True
        Me.Txt_NgayKy.Size = New System.Drawing.Size(420, 21)
        Me.Txt_NgayKy.TabIndex = 3
        '
        'Lbl_NgayHH
        '
        Me.Lbl_NgayHH.AutoSize = True
        Me.Lbl_NgayHH.Location = New System.Drawing.Point(12, 73)
        Me.Lbl_NgayHH.Name = "Lbl_NgayHH"
        Me.Lbl_NgayHH.TabIndex = 4
        Me.Lbl_NgayHH.Text = "Ngày hết hạn"
        '
        'Txt_NgayHH
        '
        Me.Txt_NgayHH.Location = New System.Drawing.Point(140, 70)
        Me.Txt_NgayHH.Name = "Txt_NgayHH"
        Me.Txt_NgayHH.ReadOnly = True
        Me.Txt_NgayHH.Size = New System.Drawing.Size(420, 21)
        Me.Txt_NgayHH.TabIndex = 5
        '
        'Lbl_MST_Ban
        '
        Me.Lbl_MST_Ban.AutoSize = True
        Me.Lbl_MST_Ban.Location = New System.Drawing.Point(12, 102)
        Me.Lbl_MST_Ban.Name = "Lbl_MST_Ban"
        Me.Lbl_MST_Ban.TabIndex = 6
        Me.Lbl_MST_Ban.Text = "MST bên bán"
        '
        'Txt_MST_Ban
        '
        Me.Txt_MST_Ban.Location = New System.Drawing.Point(140, 99)
        Me.Txt_MST_Ban.Name = "Txt_MST_Ban"
        Me.Txt_MST_Ban.ReadOnly = True
        Me.Txt_MST_Ban.Size = New System.Drawing.Size(420, 21)
        Me.Txt_MST_Ban.TabIndex = 7
        '
        'Lbl_Ten_Ban
        '
        Me.Lbl_Ten_Ban.AutoSize = True
        Me.Lbl_Ten_Ban.Location = New System.Drawing.Point(12, 131)
        Me.Lbl_Ten_Ban.Name = "Lbl_Ten_Ban"
        Me.Lbl_Ten_Ban.TabIndex = 8
        Me.Lbl_Ten_Ban.Text = "Tên đơn vị bán hàng"
        '
        'Txt_Ten_Ban
        '
        Me.Txt_Ten_Ban.Location = New System.Drawing.Point(140, 128)
        Me.Txt_Ten_Ban.Name = "Txt_Ten_Ban"
        Me.Txt_Ten_Ban.ReadOnly = True
        Me.Txt_Ten_Ban.Size = New System.Drawing.Size(420, 21)
        Me.Txt_Ten_Ban.TabIndex = 9
        '
        'Lbl_NoiDung
        '
        Me.Lbl_NoiDung.AutoSize = True
        Me.Lbl_NoiDung.Location = New System.Drawing.Point(12, 160)
        Me.Lbl_NoiDung.Name = "Lbl_NoiDung"
        Me.Lbl_NoiDung.TabIndex = 10
        Me.Lbl_NoiDung.Text = "Nội dung"
        '
        'Txt_NoiDung
        '
        Me.Txt_NoiDung.Multiline = True
        Me.Txt_NoiDung.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_NoiDung.Location = New System.Drawing.Point(140, 157)
        Me.Txt_NoiDung.Name = "Txt_NoiDung"
        Me.Txt_NoiDung.ReadOnly = True
        Me.Txt_NoiDung.Size = New System.Drawing.Size(420, 50)
        Me.Txt_NoiDung.TabIndex = 11
        '
        'Lbl_TongTien
        '
        Me.Lbl_TongTien.AutoSize = True
        Me.Lbl_TongTien.Location = New System.Drawing.Point(12, 218)
        Me.Lbl_TongTien.Name = "Lbl_TongTien"
        Me.Lbl_TongTien.TabIndex = 12
        Me.Lbl_TongTien.Text = "Tổng tiền"
        '
        'Txt_TongTien
        '
        Me.Txt_TongTien.Location = New System.Drawing.Point(140, 215)
        Me.Txt_TongTien.Name = "Txt_TongTien"
        Me.Txt_TongTien.ReadOnly = True
        Me.Txt_TongTien.Size = New System.Drawing.Size(420, 21)
        Me.Txt_TongTien.TabIndex = 13
        '
        'Chk_DaKy
        '
        Me.Chk_DaKy.AutoSize = True
        Me.Chk_DaKy.Enabled = False
        Me.Chk_DaKy.Location = New System.Drawing.Point(140, 244)
        Me.Chk_DaKy.Name = "Chk_DaKy"
        Me.Chk_DaKy.TabIndex = 14
        Me.Chk_DaKy.Text = "Đã ký"
        '
        'Lbl_GhiChu
        '
        Me.Lbl_GhiChu.AutoSize = True
        Me.Lbl_GhiChu.Location = New System.Drawing.Point(12, 276)
        Me.Lbl_GhiChu.Name = "Lbl_GhiChu"
        Me.Lbl_GhiChu.TabIndex = 15
        Me.Lbl_GhiChu.Text = "Ghi chú"
        '
        'Txt_GhiChu
        '
        Me.Txt_GhiChu.Multiline = True
        Me.Txt_GhiChu.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_GhiChu.Location = New System.Drawing.Point(140, 273)
        Me.Txt_GhiChu.Name = "Txt_GhiChu"
        Me.Txt_GhiChu.ReadOnly = True
        Me.Txt_GhiChu.Size = New System.Drawing.Size(420, 50)
        Me.Txt_GhiChu.TabIndex = 16
        '
        'Lbl_Data
        '
        Me.Lbl_Data.AutoSize = True
        Me.Lbl_Data.Location = New System.Drawing.Point(12, 334)
        Me.Lbl_Data.Name = "Lbl_Data"
        Me.Lbl_Data.TabIndex = 17
        Me.Lbl_Data.Text = "Tên data"
        '
        'Txt_Data
        '
        Me.Txt_Data.Location = New System.Drawing.Point(140, 331)
        Me.Txt_Data.Name = "Txt_Data"
        Me.Txt_Data.ReadOnly = True
        Me.Txt_Data.Size = New System.Drawing.Size(420, 21)
        Me.Txt_Data.TabIndex = 18
        '
        'Cmd_Thoat
        '
        Me.Cmd_Thoat.Location = New System.Drawing.Point(460, 360)
        Me.Cmd_Thoat.Name = "Cmd_Thoat"
        Me.Cmd_Thoat.Size = New System.Drawing.Size(100, 30)
        Me.Cmd_Thoat.TabIndex = 19
        Me.Cmd_Thoat.Text = "&Thoát"
        '
        'Frm_Add_Hopdong
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cmd_Thoat
        Me.ClientSize = New System.Drawing.Size(574, 402)
        Me.Controls.Add(Me.Lbl_SoHD)
        Me.Controls.Add(Me.Txt_SoHD)
        Me.Controls.Add(Me.Lbl_NgayKy)
        Me.Controls.Add(Me.Txt_NgayKy)
        Me.Controls.Add(Me.Lbl_NgayHH)
        Me.Controls.Add(Me.Txt_NgayHH)
        Me.Controls.Add(Me.Lbl_MST_Ban)
        Me.Controls.Add(Me.Txt_MST_Ban)
        Me.Controls.Add(Me.Lbl_Ten_Ban)
        Me.Controls.Add(Me.Txt_Ten_Ban)
        Me.Controls.Add(Me.Lbl_NoiDung)
        Me.Controls.Add(Me.Txt_NoiDung)
        Me.Controls.Add(Me.Lbl_TongTien)
        Me.Controls.Add(Me.Txt_TongTien)
        Me.Controls.Add(Me.Chk_DaKy)
        Me.Controls.Add(Me.Lbl_GhiChu)
        Me.Controls.Add(Me.Txt_GhiChu)
        Me.Controls.Add(Me.Lbl_Data)
        Me.Controls.Add(Me.Txt_Data)
        Me.Controls.Add(Me.Cmd_Thoat)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_Add_Hopdong"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Chi tiết hợp đồng"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Lbl_SoHD As System.Windows.Forms.Label
    Friend WithEvents Txt_SoHD As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_NgayKy As System.Windows.Forms.Label
    Friend WithEvents Txt_NgayKy As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_NgayHH As System.Windows.Forms.Label
    Friend WithEvents Txt_NgayHH As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_MST_Ban As System.Windows.Forms.Label
    Friend WithEvents Txt_MST_Ban As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Ten_Ban As System.Windows.Forms.Label
    Friend WithEvents Txt_Ten_Ban As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_NoiDung As System.Windows.Forms.Label
    Friend WithEvents Txt_NoiDung As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_TongTien As System.Windows.Forms.Label
    Friend WithEvents Txt_TongTien As System.Windows.Forms.TextBox
    Friend WithEvents Chk_DaKy As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_GhiChu As System.Windows.Forms.Label
    Friend WithEvents Txt_GhiChu As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Data As System.Windows.Forms.Label
    Friend WithEvents Txt_Data As System.Windows.Forms.TextBox
    Friend WithEvents Cmd_Thoat As DevExpress.XtraEditors.SimpleButton
End Class
