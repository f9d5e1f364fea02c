<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_ScreenProgessBar
    ''' <summary> 
    ''' Required designer variable.
    ''' </summary>
    Private components As System.ComponentModel.IContainer = Nothing


    ''' <summary> 
    ''' Clean up any resources being used.
    ''' </summary>
    ''' <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso (components IsNot Nothing) Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

#Region "Windows Form Designer generated code"

    ''' <summary> 
    ''' Required method for Designer support - do not modify 
    ''' the contents of this method with the code editor.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.labelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.P1 = New DevExpress.XtraEditors.MarqueeProgressBarControl()
        Me.Cmd_Thoat = New DevExpress.XtraEditors.SimpleButton()
        Me.Lbl_Tile = New DevExpress.XtraEditors.LabelControl()
        CType(Me.P1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'labelControl2
        '
        Me.labelControl2.Location = New System.Drawing.Point(11, 11)
        Me.labelControl2.Name = "labelControl2"
        Me.labelControl2.Size = New System.Drawing.Size(50, 13)
        Me.labelControl2.TabIndex = 12
        Me.labelControl2.Text = "Starting..."
        '
        'P1
        '
        Me.P1.EditValue = 0
        Me.P1.Location = New System.Drawing.Point(11, 30)
        Me.P1.Name = "P1"
        Me.P1.Size = New System.Drawing.Size(420, 15)
        Me.P1.TabIndex = 10
        '
        'Cmd_Thoat
        '
        Me.Cmd_Thoat.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cmd_Thoat.Location = New System.Drawing.Point(418, 2)
        Me.Cmd_Thoat.Name = "Cmd_Thoat"
        Me.Cmd_Thoat.Size = New System.Drawing.Size(20, 18)
        Me.Cmd_Thoat.TabIndex = 13
        Me.Cmd_Thoat.Text = "X"
        Me.Cmd_Thoat.Visible = False
        '
        'Lbl_Tile
        '
        Me.Lbl_Tile.Location = New System.Drawing.Point(217, 31)
        Me.Lbl_Tile.Name = "Lbl_Tile"
        Me.Lbl_Tile.Size = New System.Drawing.Size(6, 13)
        Me.Lbl_Tile.TabIndex = 14
        Me.Lbl_Tile.Text = "0"
        Me.Lbl_Tile.Visible = False
        '
        'Frm_ScreenProgessBar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cmd_Thoat
        Me.ClientSize = New System.Drawing.Size(441, 56)
        Me.Controls.Add(Me.Lbl_Tile)
        Me.Controls.Add(Me.Cmd_Thoat)
        Me.Controls.Add(Me.labelControl2)
        Me.Controls.Add(Me.P1)
        Me.Name = "Frm_ScreenProgessBar"
        Me.Text = "Quá trình thực hiện"
        Me.TopMost = True
        CType(Me.P1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region
    Private WithEvents labelControl2 As DevExpress.XtraEditors.LabelControl
    Private WithEvents P1 As DevExpress.XtraEditors.MarqueeProgressBarControl
    Friend WithEvents Cmd_Thoat As DevExpress.XtraEditors.SimpleButton
    Private WithEvents Lbl_Tile As DevExpress.XtraEditors.LabelControl
End Class
