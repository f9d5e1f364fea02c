<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Print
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Print))
        Me.Cmd_In = New DevExpress.XtraEditors.SimpleButton()
        Me.Cmd_Exit = New DevExpress.XtraEditors.SimpleButton()
        Me.Gruop_In = New DevExpress.XtraEditors.GroupControl()
        Me.Cb_Print = New System.Windows.Forms.ComboBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.Gruop_In, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gruop_In.SuspendLayout()
        Me.SuspendLayout()
        '
        'Cmd_In
        '
        Me.Cmd_In.Location = New System.Drawing.Point(350, 6)
        Me.Cmd_In.Name = "Cmd_In"
        Me.Cmd_In.Size = New System.Drawing.Size(76, 27)
        Me.Cmd_In.TabIndex = 7
        Me.Cmd_In.Text = "&In"
        '
        'Cmd_Exit
        '
        Me.Cmd_Exit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cmd_Exit.Location = New System.Drawing.Point(350, 37)
        Me.Cmd_Exit.Name = "Cmd_Exit"
        Me.Cmd_Exit.Size = New System.Drawing.Size(76, 28)
        Me.Cmd_Exit.TabIndex = 8
        Me.Cmd_Exit.Text = "Th&oát"
        '
        'Gruop_In
        '
        Me.Gruop_In.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Gruop_In.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Gruop_In.AppearanceCaption.Options.UseFont = True
        Me.Gruop_In.AppearanceCaption.Options.UseForeColor = True
        Me.Gruop_In.Controls.Add(Me.Cb_Print)
        Me.Gruop_In.Controls.Add(Me.LabelControl2)
        Me.Gruop_In.Location = New System.Drawing.Point(6, 5)
        Me.Gruop_In.Name = "Gruop_In"
        Me.Gruop_In.Size = New System.Drawing.Size(338, 60)
        Me.Gruop_In.TabIndex = 9
        Me.Gruop_In.Text = "Thông tin máy in "
        '
        'Cb_Print
        '
        Me.Cb_Print.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cb_Print.FormattingEnabled = True
        Me.Cb_Print.Location = New System.Drawing.Point(53, 26)
        Me.Cb_Print.Name = "Cb_Print"
        Me.Cb_Print.Size = New System.Drawing.Size(275, 21)
        Me.Cb_Print.TabIndex = 1
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(10, 29)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "Máy in"
        '
        'Frm_Print
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cmd_Exit
        Me.ClientSize = New System.Drawing.Size(433, 71)
        Me.Controls.Add(Me.Cmd_In)
        Me.Controls.Add(Me.Cmd_Exit)
        Me.Controls.Add(Me.Gruop_In)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Frm_Print"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "In"
        CType(Me.Gruop_In, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gruop_In.ResumeLayout(False)
        Me.Gruop_In.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Cmd_In As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Cmd_Exit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Gruop_In As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Cb_Print As System.Windows.Forms.ComboBox
End Class
