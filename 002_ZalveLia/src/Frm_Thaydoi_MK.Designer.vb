<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Thaydoi_MK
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Thaydoi_MK))
        Me.Panel_DangKy = New DevExpress.XtraEditors.PanelControl()
        Me.Txt_MK_GoLai = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Txt_Ten_DangKy = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Cmd_DangKy = New DevExpress.XtraEditors.SimpleButton()
        Me.Cmd_Thoat_DangKy = New DevExpress.XtraEditors.SimpleButton()
        Me.Txt_MK_DangKy = New System.Windows.Forms.TextBox()
        Me.Txt_MST_DangKy = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.Panel_DangKy, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_DangKy.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_DangKy
        '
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
        '
        'Txt_MK_GoLai
        '
        Me.Txt_MK_GoLai.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Txt_MK_GoLai.Location = New System.Drawing.Point(105, 91)
        Me.Txt_MK_GoLai.Name = "Txt_MK_GoLai"
        Me.Txt_MK_GoLai.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Txt_MK_GoLai.Size = New System.Drawing.Size(257, 21)
        Me.Txt_MK_GoLai.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(14, 94)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 13)
        Me.Label4.TabIndex = 124
        Me.Label4.Text = "Gõ lại mật khẩu"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_Ten_DangKy
        '
        Me.Txt_Ten_DangKy.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Txt_Ten_DangKy.Location = New System.Drawing.Point(105, 37)
        Me.Txt_Ten_DangKy.Name = "Txt_Ten_DangKy"
        Me.Txt_Ten_DangKy.Size = New System.Drawing.Size(257, 21)
        Me.Txt_Ten_DangKy.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(12, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 13)
        Me.Label1.TabIndex = 122
        Me.Label1.Text = "Tên đơn vị"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Cmd_DangKy
        '
        Me.Cmd_DangKy.Location = New System.Drawing.Point(162, 131)
        Me.Cmd_DangKy.Name = "Cmd_DangKy"
        Me.Cmd_DangKy.Size = New System.Drawing.Size(97, 30)
        Me.Cmd_DangKy.TabIndex = 10
        Me.Cmd_DangKy.Text = "Chấp nhận"
        '
        'Cmd_Thoat_DangKy
        '
        Me.Cmd_Thoat_DangKy.Location = New System.Drawing.Point(265, 131)
        Me.Cmd_Thoat_DangKy.Name = "Cmd_Thoat_DangKy"
        Me.Cmd_Thoat_DangKy.Size = New System.Drawing.Size(97, 30)
        Me.Cmd_Thoat_DangKy.TabIndex = 11
        Me.Cmd_Thoat_DangKy.Text = "Th&oát"
        '
        'Txt_MK_DangKy
        '
        Me.Txt_MK_DangKy.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Txt_MK_DangKy.Location = New System.Drawing.Point(105, 64)
        Me.Txt_MK_DangKy.Name = "Txt_MK_DangKy"
        Me.Txt_MK_DangKy.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Txt_MK_DangKy.Size = New System.Drawing.Size(257, 21)
        Me.Txt_MK_DangKy.TabIndex = 8
        '
        'Txt_MST_DangKy
        '
        Me.Txt_MST_DangKy.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Txt_MST_DangKy.Location = New System.Drawing.Point(105, 11)
        Me.Txt_MST_DangKy.Name = "Txt_MST_DangKy"
        Me.Txt_MST_DangKy.Size = New System.Drawing.Size(257, 21)
        Me.Txt_MST_DangKy.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(14, 67)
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
        Me.Label3.Location = New System.Drawing.Point(12, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 13)
        Me.Label3.TabIndex = 118
        Me.Label3.Text = "MST đơn vị"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Frm_Thaydoi_MK
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(393, 187)
        Me.Controls.Add(Me.Panel_DangKy)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_Thaydoi_MK"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Hợp đồng điện tử"
        CType(Me.Panel_DangKy, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_DangKy.ResumeLayout(False)
        Me.Panel_DangKy.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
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
End Class
