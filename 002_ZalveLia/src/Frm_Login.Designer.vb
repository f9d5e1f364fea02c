<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Login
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Login))
        Me.Cmd_OK = New DevExpress.XtraEditors.SimpleButton
        Me.Cmd_Exit = New DevExpress.XtraEditors.SimpleButton
        Me.Group_DVSD = New System.Windows.Forms.GroupBox
        Me.Lbl_DVSD = New System.Windows.Forms.Label
        Me.Txt_Password = New System.Windows.Forms.TextBox
        Me.Txt_Username = New System.Windows.Forms.TextBox
        Me.LblPass = New System.Windows.Forms.Label
        Me.LblTen = New System.Windows.Forms.Label
        Me.Cmd_ThemMST = New DevExpress.XtraEditors.SimpleButton
        Me.Panel_Login = New DevExpress.XtraEditors.PanelControl
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox
        Me.Panel_DangKy = New DevExpress.XtraEditors.PanelControl
        Me.Txt_MK_GoLai = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Txt_Ten_DangKy = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Cmd_DangKy = New DevExpress.XtraEditors.SimpleButton
        Me.Cmd_Thoat_DangKy = New DevExpress.XtraEditors.SimpleButton
        Me.Txt_MK_DangKy = New System.Windows.Forms.TextBox
        Me.Txt_MST_DangKy = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Txt_CCCD = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Group_DVSD.SuspendLayout()
        CType(Me.Panel_Login, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Login.SuspendLayout()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Panel_DangKy, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_DangKy.SuspendLayout()
        Me.SuspendLayout()
        '
        'Cmd_OK
        '
        Me.Cmd_OK.Location = New System.Drawing.Point(164, 131)
        Me.Cmd_OK.Name = "Cmd_OK"
        Me.Cmd_OK.Size = New System.Drawing.Size(97, 30)
        Me.Cmd_OK.TabIndex = 2
        Me.Cmd_OK.Text = "&Đăng nhập"
        '
        'Cmd_Exit
        '
        Me.Cmd_Exit.Location = New System.Drawing.Point(265, 131)
        Me.Cmd_Exit.Name = "Cmd_Exit"
        Me.Cmd_Exit.Size = New System.Drawing.Size(97, 30)
        Me.Cmd_Exit.TabIndex = 4
        Me.Cmd_Exit.Text = "Th&oát"
        '
        'Group_DVSD
        '
        Me.Group_DVSD.Controls.Add(Me.Lbl_DVSD)
        Me.Group_DVSD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Group_DVSD.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Group_DVSD.Location = New System.Drawing.Point(11, 75)
        Me.Group_DVSD.Name = "Group_DVSD"
        Me.Group_DVSD.Size = New System.Drawing.Size(351, 50)
        Me.Group_DVSD.TabIndex = 123
        Me.Group_DVSD.TabStop = False
        Me.Group_DVSD.Text = "Thông tin đơn vị sử dụng "
        '
        'Lbl_DVSD
        '
        Me.Lbl_DVSD.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_DVSD.ForeColor = System.Drawing.Color.DimGray
        Me.Lbl_DVSD.Location = New System.Drawing.Point(9, 19)
        Me.Lbl_DVSD.Name = "Lbl_DVSD"
        Me.Lbl_DVSD.Size = New System.Drawing.Size(332, 27)
        Me.Lbl_DVSD.TabIndex = 0
        Me.Lbl_DVSD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_Password
        '
        Me.Txt_Password.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Txt_Password.Location = New System.Drawing.Point(171, 41)
        Me.Txt_Password.Name = "Txt_Password"
        Me.Txt_Password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Txt_Password.Size = New System.Drawing.Size(191, 21)
        Me.Txt_Password.TabIndex = 0
        '
        'Txt_Username
        '
        Me.Txt_Username.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Txt_Username.Location = New System.Drawing.Point(171, 16)
        Me.Txt_Username.Name = "Txt_Username"
        Me.Txt_Username.Size = New System.Drawing.Size(191, 21)
        Me.Txt_Username.TabIndex = 0
        '
        'LblPass
        '
        Me.LblPass.AutoSize = True
        Me.LblPass.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.LblPass.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblPass.Location = New System.Drawing.Point(80, 44)
        Me.LblPass.Name = "LblPass"
        Me.LblPass.Size = New System.Drawing.Size(51, 13)
        Me.LblPass.TabIndex = 120
        Me.LblPass.Text = "Mật khẩu"
        Me.LblPass.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblTen
        '
        Me.LblTen.AutoSize = True
        Me.LblTen.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.LblTen.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblTen.Location = New System.Drawing.Point(78, 19)
        Me.LblTen.Name = "LblTen"
        Me.LblTen.Size = New System.Drawing.Size(59, 13)
        Me.LblTen.TabIndex = 118
        Me.LblTen.Text = "MST đơn vị"
        Me.LblTen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Cmd_ThemMST
        '
        Me.Cmd_ThemMST.Location = New System.Drawing.Point(62, 131)
        Me.Cmd_ThemMST.Name = "Cmd_ThemMST"
        Me.Cmd_ThemMST.Size = New System.Drawing.Size(97, 30)
        Me.Cmd_ThemMST.TabIndex = 3
        Me.Cmd_ThemMST.Text = "Đăng ký MST mới"
        '
        'Panel_Login
        '
        Me.Panel_Login.Controls.Add(Me.Cmd_ThemMST)
        Me.Panel_Login.Controls.Add(Me.Cmd_OK)
        Me.Panel_Login.Controls.Add(Me.Cmd_Exit)
        Me.Panel_Login.Controls.Add(Me.Group_DVSD)
        Me.Panel_Login.Controls.Add(Me.Txt_Password)
        Me.Panel_Login.Controls.Add(Me.Txt_Username)
        Me.Panel_Login.Controls.Add(Me.LblPass)
        Me.Panel_Login.Controls.Add(Me.LblTen)
        Me.Panel_Login.Controls.Add(Me.LogoPictureBox)
        Me.Panel_Login.Location = New System.Drawing.Point(8, 6)
        Me.Panel_Login.Name = "Panel_Login"
        Me.Panel_Login.Size = New System.Drawing.Size(374, 172)
        Me.Panel_Login.TabIndex = 125
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.Image = CType(resources.GetObject("LogoPictureBox.Image"), System.Drawing.Image)
        Me.LogoPictureBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LogoPictureBox.Location = New System.Drawing.Point(13, 13)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.Size = New System.Drawing.Size(57, 54)
        Me.LogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LogoPictureBox.TabIndex = 119
        Me.LogoPictureBox.TabStop = False
        '
        'Panel_DangKy
        '
        Me.Panel_DangKy.Controls.Add(Me.Txt_CCCD)
        Me.Panel_DangKy.Controls.Add(Me.Label5)
        Me.Panel_DangKy.Controls.Add(Me.Txt_MK_GoLai)
        Me.Panel_DangKy.Controls.Add(Me.Label4)
        Me.Panel_DangKy.Controls.Add(Me.Txt_Ten_DangKy)
        Me.Panel_DangKy.Controls.Add(Me.Label1)
        Me.Panel_DangKy.Controls.Add(Me.Cmd_DangKy)
        Me.Panel_DangKy.Controls.Add(Me.Cmd_Thoat_DangKy)
        Me.Panel_DangKy.Controls.Add(Me.Txt_MK_DangKy)
        Me.Panel_DangKy.Controls.Add(Me.Txt_MST_DangKy)
        Me.Panel_DangKy.Controls.Add(Me.Label2)
        Me.Panel_DangKy.Controls.Add(Me.Label3)
        Me.Panel_DangKy.Location = New System.Drawing.Point(8, 6)
        Me.Panel_DangKy.Name = "Panel_DangKy"
        Me.Panel_DangKy.Size = New System.Drawing.Size(374, 172)
        Me.Panel_DangKy.TabIndex = 126
        Me.Panel_DangKy.Visible = False
        '
        'Txt_MK_GoLai
        '
        Me.Txt_MK_GoLai.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Txt_MK_GoLai.Location = New System.Drawing.Point(128, 106)
        Me.Txt_MK_GoLai.Name = "Txt_MK_GoLai"
        Me.Txt_MK_GoLai.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Txt_MK_GoLai.Size = New System.Drawing.Size(234, 21)
        Me.Txt_MK_GoLai.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(14, 109)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 13)
        Me.Label4.TabIndex = 124
        Me.Label4.Text = "Gõ lại mật khẩu"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_Ten_DangKy
        '
        Me.Txt_Ten_DangKy.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Txt_Ten_DangKy.Location = New System.Drawing.Point(128, 34)
        Me.Txt_Ten_DangKy.Name = "Txt_Ten_DangKy"
        Me.Txt_Ten_DangKy.Size = New System.Drawing.Size(234, 21)
        Me.Txt_Ten_DangKy.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(12, 37)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 13)
        Me.Label1.TabIndex = 122
        Me.Label1.Text = "Tên đơn vị"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Cmd_DangKy
        '
        Me.Cmd_DangKy.Location = New System.Drawing.Point(162, 135)
        Me.Cmd_DangKy.Name = "Cmd_DangKy"
        Me.Cmd_DangKy.Size = New System.Drawing.Size(97, 30)
        Me.Cmd_DangKy.TabIndex = 10
        Me.Cmd_DangKy.Text = "Chấp nhận"
        '
        'Cmd_Thoat_DangKy
        '
        Me.Cmd_Thoat_DangKy.Location = New System.Drawing.Point(265, 135)
        Me.Cmd_Thoat_DangKy.Name = "Cmd_Thoat_DangKy"
        Me.Cmd_Thoat_DangKy.Size = New System.Drawing.Size(97, 30)
        Me.Cmd_Thoat_DangKy.TabIndex = 11
        Me.Cmd_Thoat_DangKy.Text = "Th&oát"
        '
        'Txt_MK_DangKy
        '
        Me.Txt_MK_DangKy.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Txt_MK_DangKy.Location = New System.Drawing.Point(128, 82)
        Me.Txt_MK_DangKy.Name = "Txt_MK_DangKy"
        Me.Txt_MK_DangKy.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Txt_MK_DangKy.Size = New System.Drawing.Size(234, 21)
        Me.Txt_MK_DangKy.TabIndex = 8
        '
        'Txt_MST_DangKy
        '
        Me.Txt_MST_DangKy.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Txt_MST_DangKy.Location = New System.Drawing.Point(128, 10)
        Me.Txt_MST_DangKy.Name = "Txt_MST_DangKy"
        Me.Txt_MST_DangKy.Size = New System.Drawing.Size(234, 21)
        Me.Txt_MST_DangKy.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(14, 85)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 13)
        Me.Label2.TabIndex = 120
        Me.Label2.Text = "Mật khẩu"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(12, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(102, 13)
        Me.Label3.TabIndex = 118
        Me.Label3.Text = "Mã định danh (MST)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_CCCD
        '
        Me.Txt_CCCD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Txt_CCCD.Location = New System.Drawing.Point(128, 58)
        Me.Txt_CCCD.Name = "Txt_CCCD"
        Me.Txt_CCCD.Size = New System.Drawing.Size(234, 21)
        Me.Txt_CCCD.TabIndex = 125
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(12, 61)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 13)
        Me.Label5.TabIndex = 126
        Me.Label5.Text = "Mã định danh (CCCD)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Frm_Login
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(393, 187)
        Me.Controls.Add(Me.Panel_Login)
        Me.Controls.Add(Me.Panel_DangKy)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_Login"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Hợp đồng điện tử"
        Me.Group_DVSD.ResumeLayout(False)
        CType(Me.Panel_Login, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Login.ResumeLayout(False)
        Me.Panel_Login.PerformLayout()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Panel_DangKy, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_DangKy.ResumeLayout(False)
        Me.Panel_DangKy.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Cmd_OK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Cmd_Exit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Group_DVSD As System.Windows.Forms.GroupBox
    Friend WithEvents Lbl_DVSD As System.Windows.Forms.Label
    Friend WithEvents Txt_Password As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Username As System.Windows.Forms.TextBox
    Friend WithEvents LblPass As System.Windows.Forms.Label
    Friend WithEvents LblTen As System.Windows.Forms.Label
    Friend WithEvents Cmd_ThemMST As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Panel_Login As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Panel_DangKy As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Txt_MK_GoLai As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Txt_Ten_DangKy As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Cmd_DangKy As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Cmd_Thoat_DangKy As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Txt_MK_DangKy As System.Windows.Forms.TextBox
    Friend WithEvents Txt_MST_DangKy As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Txt_CCCD As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
