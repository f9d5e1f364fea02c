<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Test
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Test))
        Me.Cmd_KySo_HopDong = New DevExpress.XtraEditors.SimpleButton()
        Me.Cmd_XemPDF = New DevExpress.XtraEditors.SimpleButton()
        Me.Group_TT = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Group_Restore = New DevExpress.XtraEditors.GroupControl()
        Me.Cmd_Nhom = New DevExpress.XtraEditors.SimpleButton()
        Me.Txt_Path = New System.Windows.Forms.Label()
        Me.Lbl_TenFile = New System.Windows.Forms.Label()
        CType(Me.Group_TT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_TT.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.Group_Restore, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Restore.SuspendLayout()
        Me.SuspendLayout()
        '
        'Cmd_KySo_HopDong
        '
        Me.Cmd_KySo_HopDong.Enabled = False
        Me.Cmd_KySo_HopDong.Image = CType(resources.GetObject("Cmd_KySo_HopDong.Image"), System.Drawing.Image)
        Me.Cmd_KySo_HopDong.Location = New System.Drawing.Point(49, 68)
        Me.Cmd_KySo_HopDong.Name = "Cmd_KySo_HopDong"
        Me.Cmd_KySo_HopDong.Size = New System.Drawing.Size(150, 46)
        Me.Cmd_KySo_HopDong.TabIndex = 9
        Me.Cmd_KySo_HopDong.Text = "&Ký  1 file PDF"
        '
        'Cmd_XemPDF
        '
        Me.Cmd_XemPDF.Enabled = False
        Me.Cmd_XemPDF.Image = CType(resources.GetObject("Cmd_XemPDF.Image"), System.Drawing.Image)
        Me.Cmd_XemPDF.Location = New System.Drawing.Point(226, 68)
        Me.Cmd_XemPDF.Name = "Cmd_XemPDF"
        Me.Cmd_XemPDF.Size = New System.Drawing.Size(150, 46)
        Me.Cmd_XemPDF.TabIndex = 8
        Me.Cmd_XemPDF.Text = "Ký tất cả file PDF"
        '
        'Group_TT
        '
        Me.Group_TT.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Group_TT.AppearanceCaption.Options.UseFont = True
        Me.Group_TT.Controls.Add(Me.Lbl_TenFile)
        Me.Group_TT.Controls.Add(Me.Cmd_KySo_HopDong)
        Me.Group_TT.Controls.Add(Me.Cmd_XemPDF)
        Me.Group_TT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Group_TT.Location = New System.Drawing.Point(0, 0)
        Me.Group_TT.Name = "Group_TT"
        Me.Group_TT.Size = New System.Drawing.Size(430, 132)
        Me.Group_TT.TabIndex = 0
        Me.Group_TT.Text = "Ký điện tử"
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.Group_TT)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 78)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(430, 132)
        Me.PanelControl1.TabIndex = 3
        '
        'Group_Restore
        '
        Me.Group_Restore.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Group_Restore.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Group_Restore.AppearanceCaption.Options.UseFont = True
        Me.Group_Restore.AppearanceCaption.Options.UseForeColor = True
        Me.Group_Restore.Controls.Add(Me.Cmd_Nhom)
        Me.Group_Restore.Controls.Add(Me.Txt_Path)
        Me.Group_Restore.Location = New System.Drawing.Point(12, 12)
        Me.Group_Restore.Name = "Group_Restore"
        Me.Group_Restore.Size = New System.Drawing.Size(430, 60)
        Me.Group_Restore.TabIndex = 114
        Me.Group_Restore.Text = "Đường dẫn "
        '
        'Cmd_Nhom
        '
        Me.Cmd_Nhom.Location = New System.Drawing.Point(395, 25)
        Me.Cmd_Nhom.Name = "Cmd_Nhom"
        Me.Cmd_Nhom.Size = New System.Drawing.Size(27, 31)
        Me.Cmd_Nhom.TabIndex = 0
        Me.Cmd_Nhom.Text = "..."
        '
        'Txt_Path
        '
        Me.Txt_Path.BackColor = System.Drawing.Color.White
        Me.Txt_Path.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Path.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Path.ForeColor = System.Drawing.Color.Black
        Me.Txt_Path.Location = New System.Drawing.Point(7, 25)
        Me.Txt_Path.Name = "Txt_Path"
        Me.Txt_Path.Size = New System.Drawing.Size(382, 30)
        Me.Txt_Path.TabIndex = 14
        Me.Txt_Path.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_TenFile
        '
        Me.Lbl_TenFile.AutoSize = True
        Me.Lbl_TenFile.Location = New System.Drawing.Point(46, 33)
        Me.Lbl_TenFile.Name = "Lbl_TenFile"
        Me.Lbl_TenFile.Size = New System.Drawing.Size(54, 13)
        Me.Lbl_TenFile.TabIndex = 10
        Me.Lbl_TenFile.Text = "Đang ký :"
        '
        'Frm_Test
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(456, 224)
        Me.Controls.Add(Me.Group_Restore)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "Frm_Test"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ký file PDF từ phần mềm ELROREX"
        CType(Me.Group_TT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Group_TT.ResumeLayout(False)
        Me.Group_TT.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.Group_Restore, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Group_Restore.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Cmd_KySo_HopDong As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Cmd_XemPDF As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Group_TT As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Group_Restore As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Cmd_Nhom As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Txt_Path As System.Windows.Forms.Label
    Friend WithEvents Lbl_TenFile As System.Windows.Forms.Label
End Class
