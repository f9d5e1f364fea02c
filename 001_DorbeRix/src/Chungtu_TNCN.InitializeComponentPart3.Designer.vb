Partial Class Chungtu_TNCN
	Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim PaddingInfo4 As DevExpress.XtraPrinting.PaddingInfo = New DevExpress.XtraPrinting.PaddingInfo
        Dim PointFloat4 As DevExpress.Utils.PointFloat = New DevExpress.Utils.PointFloat
        Dim SizeF20 As System.Drawing.SizeF = New System.Drawing.SizeF
        '
        'XrLabel42
        '
        SizeF20 = New System.Drawing.SizeF(147.1191!, 20.0!)
        Me.XrLabel42.SizeF = SizeF20
        Me.XrLabel42.StylePriority.UseFont = False
        Me.XrLabel42.StylePriority.UseForeColor = False
        Me.XrLabel42.StylePriority.UseTextAlignment = False
        Me.XrLabel42.Text = "(Resident individual) :"
        Me.XrLabel42.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel42.WordWrap = False
        '
        'XrLabel40
        '
        Me.XrLabel40.AutoWidth = True
        Me.XrLabel40.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel40.ForeColor = System.Drawing.Color.Black
        PointFloat4 = New DevExpress.Utils.PointFloat(107.8231!, 413.3125!)
        Me.XrLabel40.LocationFloat = PointFloat4
        Me.XrLabel40.Name = "XrLabel40"
        PaddingInfo4 = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel40.Padding = PaddingInfo4
        SizeF20 = New System.Drawing.SizeF(92.0!, 20.0!)
        Me.XrLabel40.SizeF = SizeF20
        Me.XrLabel40.StylePriority.UseFont = False
        Me.XrLabel40.StylePriority.UseForeColor = False
        Me.XrLabel40.StylePriority.UseTextAlignment = False
        Me.XrLabel40.Text = "(Nationality):"
        Me.XrLabel40.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel40.WordWrap = False
        '
        'XrLabel38
        '
        Me.XrLabel38.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel38.ForeColor = System.Drawing.Color.Black
        PointFloat4 = New DevExpress.Utils.PointFloat(3.999996!, 413.3125!)
        Me.XrLabel38.LocationFloat = PointFloat4
        Me.XrLabel38.Name = "XrLabel38"
        PaddingInfo4 = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel38.Padding = PaddingInfo4
        SizeF20 = New System.Drawing.SizeF(105.0!, 20.0!)
        Me.XrLabel38.SizeF = SizeF20
        Me.XrLabel38.StylePriority.UseFont = False
        Me.XrLabel38.StylePriority.UseForeColor = False
        Me.XrLabel38.StylePriority.UseTextAlignment = False
        Me.XrLabel38.Text = "[07] Quốc tịch"
        Me.XrLabel38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel38.WordWrap = False
        '
        'MST_NT_11
        '
        Me.MST_NT_11.BorderColor = System.Drawing.Color.Gray
        Me.MST_NT_11.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.MST_NT_11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MST_NT_11.ForeColor = System.Drawing.Color.Black
        PointFloat4 = New DevExpress.Utils.PointFloat(493.8651!, 392.8959!)
        Me.MST_NT_11.LocationFloat = PointFloat4
        Me.MST_NT_11.Name = "MST_NT_11"
        PaddingInfo4 = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.MST_NT_11.Padding = PaddingInfo4
        SizeF20 = New System.Drawing.SizeF(15.0!, 19.41663!)
        Me.MST_NT_11.SizeF = SizeF20
        Me.MST_NT_11.StylePriority.UseBorderColor = False
        Me.MST_NT_11.StylePriority.UseBorders = False
        Me.MST_NT_11.StylePriority.UseBorderWidth = False
        Me.MST_NT_11.StylePriority.UseFont = False
        Me.MST_NT_11.StylePriority.UseForeColor = False
        Me.MST_NT_11.StylePriority.UseTextAlignment = False
        Me.MST_NT_11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'MST_NT_12
        '
        Me.MST_NT_12.BorderColor = System.Drawing.Color.Gray
        Me.MST_NT_12.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.MST_NT_12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MST_NT_12.ForeColor = System.Drawing.Color.Black
        PointFloat4 = New DevExpress.Utils.PointFloat(510.5441!, 392.8959!)
        Me.MST_NT_12.LocationFloat = PointFloat4
        Me.MST_NT_12.Name = "MST_NT_12"
        PaddingInfo4 = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.MST_NT_12.Padding = PaddingInfo4
        SizeF20 = New System.Drawing.SizeF(15.0!, 19.41663!)
        Me.MST_NT_12.SizeF = SizeF20
        Me.MST_NT_12.StylePriority.UseBorderColor = False
        Me.MST_NT_12.StylePriority.UseBorders = False
        Me.MST_NT_12.StylePriority.UseBorderWidth = False
        Me.MST_NT_12.StylePriority.UseFont = False
        Me.MST_NT_12.StylePriority.UseForeColor = False
        Me.MST_NT_12.StylePriority.UseTextAlignment = False
        Me.MST_NT_12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'MST_NT_2
        '
        Me.MST_NT_2.BorderColor = System.Drawing.Color.Gray
        Me.MST_NT_2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.MST_NT_2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MST_NT_2.ForeColor = System.Drawing.Color.Black
        PointFloat4 = New DevExpress.Utils.PointFloat(331.2441!, 392.8959!)
        Me.MST_NT_2.LocationFloat = PointFloat4
        Me.MST_NT_2.Name = "MST_NT_2"
        PaddingInfo4 = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.MST_NT_2.Padding = PaddingInfo4
        SizeF20 = New System.Drawing.SizeF(15.0!, 19.41663!)
        Me.MST_NT_2.SizeF = SizeF20
        Me.MST_NT_2.StylePriority.UseBorderColor = False
        Me.MST_NT_2.StylePriority.UseBorders = False
        Me.MST_NT_2.StylePriority.UseBorderWidth = False
        Me.MST_NT_2.StylePriority.UseFont = False
        Me.MST_NT_2.StylePriority.UseForeColor = False
        Me.MST_NT_2.StylePriority.UseTextAlignment = False
        Me.MST_NT_2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'MST_NT_10
        '
        Me.MST_NT_10.BorderColor = System.Drawing.Color.Gray
        Me.MST_NT_10.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.MST_NT_10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MST_NT_10.ForeColor = System.Drawing.Color.Black
        PointFloat4 = New DevExpress.Utils.PointFloat(476.2943!, 392.8959!)
        Me.MST_NT_10.LocationFloat = PointFloat4
        Me.MST_NT_10.Name = "MST_NT_10"
        PaddingInfo4 = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.MST_NT_10.Padding = PaddingInfo4
        SizeF20 = New System.Drawing.SizeF(15.0!, 19.41663!)
        Me.MST_NT_10.SizeF = SizeF20
        Me.MST_NT_10.StylePriority.UseBorderColor = False
        Me.MST_NT_10.StylePriority.UseBorders = False
        Me.MST_NT_10.StylePriority.UseBorderWidth = False
        Me.MST_NT_10.StylePriority.UseFont = False
        Me.MST_NT_10.StylePriority.UseForeColor = False
        Me.MST_NT_10.StylePriority.UseTextAlignment = False
        Me.MST_NT_10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Lbl_Gach_MST_NT
        '
        Me.Lbl_Gach_MST_NT.AutoWidth = True
        Me.Lbl_Gach_MST_NT.BorderColor = System.Drawing.Color.Gray
        Me.Lbl_Gach_MST_NT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Italic)
        Me.Lbl_Gach_MST_NT.ForeColor = System.Drawing.Color.Black
        PointFloat4 = New DevExpress.Utils.PointFloat(464.6138!, 392.8959!)
        Me.Lbl_Gach_MST_NT.LocationFloat = PointFloat4
        Me.Lbl_Gach_MST_NT.Name = "Lbl_Gach_MST_NT"
        PaddingInfo4 = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Gach_MST_NT.Padding = PaddingInfo4
        SizeF20 = New System.Drawing.SizeF(8.0!, 19.41663!)
        Me.Lbl_Gach_MST_NT.SizeF = SizeF20
        Me.Lbl_Gach_MST_NT.StylePriority.UseBorderColor = False
        Me.Lbl_Gach_MST_NT.StylePriority.UseFont = False
        Me.Lbl_Gach_MST_NT.StylePriority.UseForeColor = False
        Me.Lbl_Gach_MST_NT.StylePriority.UseTextAlignment = False
        Me.Lbl_Gach_MST_NT.Text = "-"
        Me.Lbl_Gach_MST_NT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'MST_NT_9
        '
        Me.MST_NT_9.BorderColor = System.Drawing.Color.Gray
        Me.MST_NT_9.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.MST_NT_9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MST_NT_9.ForeColor = System.Drawing.Color.Black
        PointFloat4 = New DevExpress.Utils.PointFloat(447.6138!, 392.8959!)
        Me.MST_NT_9.LocationFloat = PointFloat4
        Me.MST_NT_9.Name = "MST_NT_9"
        PaddingInfo4 = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.MST_NT_9.Padding = PaddingInfo4
        SizeF20 = New System.Drawing.SizeF(15.0!, 19.41663!)
        Me.MST_NT_9.SizeF = SizeF20
        Me.MST_NT_9.StylePriority.UseBorderColor = False
        Me.MST_NT_9.StylePriority.UseBorders = False
        Me.MST_NT_9.StylePriority.UseBorderWidth = False
        Me.MST_NT_9.StylePriority.UseFont = False
        Me.MST_NT_9.StylePriority.UseForeColor = False
        Me.MST_NT_9.StylePriority.UseTextAlignment = False
        Me.MST_NT_9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'MST_NT_8
        '
        Me.MST_NT_8.BorderColor = System.Drawing.Color.Gray
        Me.MST_NT_8.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.MST_NT_8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MST_NT_8.ForeColor = System.Drawing.Color.Black
        PointFloat4 = New DevExpress.Utils.PointFloat(430.9345!, 392.8959!)
        Me.MST_NT_8.LocationFloat = PointFloat4
        Me.MST_NT_8.Name = "MST_NT_8"
        PaddingInfo4 = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.MST_NT_8.Padding = PaddingInfo4
        SizeF20 = New System.Drawing.SizeF(15.0!, 19.41663!)
        Me.MST_NT_8.SizeF = SizeF20
        Me.MST_NT_8.StylePriority.UseBorderColor = False
        Me.MST_NT_8.StylePriority.UseBorders = False
        Me.MST_NT_8.StylePriority.UseBorderWidth = False
        Me.MST_NT_8.StylePriority.UseFont = False
        Me.MST_NT_8.StylePriority.UseForeColor = False
        Me.MST_NT_8.StylePriority.UseTextAlignment = False
        Me.MST_NT_8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'MST_NT_7
        '
        Me.MST_NT_7.BorderColor = System.Drawing.Color.Gray
        Me.MST_NT_7.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.MST_NT_7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MST_NT_7.ForeColor = System.Drawing.Color.Black
        PointFloat4 = New DevExpress.Utils.PointFloat(414.3638!, 392.8959!)
        Me.MST_NT_7.LocationFloat = PointFloat4
        Me.MST_NT_7.Name = "MST_NT_7"
        PaddingInfo4 = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.MST_NT_7.Padding = PaddingInfo4
        SizeF20 = New System.Drawing.SizeF(15.0!, 19.41663!)
        Me.MST_NT_7.SizeF = SizeF20
        Me.MST_NT_7.StylePriority.UseBorderColor = False
        Me.MST_NT_7.StylePriority.UseBorders = False
        Me.MST_NT_7.StylePriority.UseBorderWidth = False
        Me.MST_NT_7.StylePriority.UseFont = False
        Me.MST_NT_7.StylePriority.UseForeColor = False
        Me.MST_NT_7.StylePriority.UseTextAlignment = False
        Me.MST_NT_7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'MST_NT_4
        '
        Me.MST_NT_4.BorderColor = System.Drawing.Color.Gray
        Me.MST_NT_4.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.MST_NT_4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MST_NT_4.ForeColor = System.Drawing.Color.Black
        PointFloat4 = New DevExpress.Utils.PointFloat(364.4941!, 392.8959!)
        Me.MST_NT_4.LocationFloat = PointFloat4
        Me.MST_NT_4.Name = "MST_NT_4"
        PaddingInfo4 = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.MST_NT_4.Padding = PaddingInfo4
        SizeF20 = New System.Drawing.SizeF(15.0!, 19.41663!)
        Me.MST_NT_4.SizeF = SizeF20
        Me.MST_NT_4.StylePriority.UseBorderColor = False
        Me.MST_NT_4.StylePriority.UseBorders = False
        Me.MST_NT_4.StylePriority.UseBorderWidth = False
        Me.MST_NT_4.StylePriority.UseFont = False
        Me.MST_NT_4.StylePriority.UseForeColor = False
        Me.MST_NT_4.StylePriority.UseTextAlignment = False
        Me.MST_NT_4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'MST_NT_5
        '
        Me.MST_NT_5.BorderColor = System.Drawing.Color.Gray
        Me.MST_NT_5.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.MST_NT_5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MST_NT_5.ForeColor = System.Drawing.Color.Black
        PointFloat4 = New DevExpress.Utils.PointFloat(381.1734!, 392.8959!)
        Me.MST_NT_5.LocationFloat = PointFloat4
        Me.MST_NT_5.Name = "MST_NT_5"
        PaddingInfo4 = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.MST_NT_5.Padding = PaddingInfo4
        SizeF20 = New System.Drawing.SizeF(15.0!, 19.41663!)
        Me.MST_NT_5.SizeF = SizeF20
        Me.MST_NT_5.StylePriority.UseBorderColor = False
        Me.MST_NT_5.StylePriority.UseBorders = False
        Me.MST_NT_5.StylePriority.UseBorderWidth = False
        Me.MST_NT_5.StylePriority.UseFont = False
        Me.MST_NT_5.StylePriority.UseForeColor = False
        Me.MST_NT_5.StylePriority.UseTextAlignment = False
        Me.MST_NT_5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel21
        '
        Me.XrLabel21.AutoWidth = True
        Me.XrLabel21.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel21.ForeColor = System.Drawing.Color.Black
        PointFloat4 = New DevExpress.Utils.PointFloat(107.8231!, 392.3125!)
        Me.XrLabel21.LocationFloat = PointFloat4
        Me.XrLabel21.Name = "XrLabel21"
        PaddingInfo4 = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.Padding = PaddingInfo4
        SizeF20 = New System.Drawing.SizeF(183.1294!, 18.5834!)
        Me.XrLabel21.SizeF = SizeF20
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.StylePriority.UseForeColor = False
        Me.XrLabel21.StylePriority.UseTextAlignment = False
        Me.XrLabel21.Text = "(Tax identification number):"
        Me.XrLabel21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel21.WordWrap = False
        '
        'XrLabel22
        '
        Me.XrLabel22.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel22.ForeColor = System.Drawing.Color.Black
        PointFloat4 = New DevExpress.Utils.PointFloat(3.999996!, 392.3125!)
        Me.XrLabel22.LocationFloat = PointFloat4
        Me.XrLabel22.Name = "XrLabel22"
        PaddingInfo4 = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.Padding = PaddingInfo4
        SizeF20 = New System.Drawing.SizeF(105.0!, 20.0!)
        Me.XrLabel22.SizeF = SizeF20
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.StylePriority.UseForeColor = False
        Me.XrLabel22.StylePriority.UseTextAlignment = False
        Me.XrLabel22.Text = "[06] Mã số thuế"
        Me.XrLabel22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel22.WordWrap = False
        '
        'MST_NT_0
        '
        Me.MST_NT_0.BorderColor = System.Drawing.Color.Gray
        Me.MST_NT_0.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.MST_NT_0.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MST_NT_0.ForeColor = System.Drawing.Color.Black
        PointFloat4 = New DevExpress.Utils.PointFloat(295.9525!, 392.8959!)
        Me.MST_NT_0.LocationFloat = PointFloat4
        Me.MST_NT_0.Name = "MST_NT_0"
        PaddingInfo4 = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.MST_NT_0.Padding = PaddingInfo4
        SizeF20 = New System.Drawing.SizeF(15.67923!, 19.41663!)
        Me.MST_NT_0.SizeF = SizeF20
        Me.MST_NT_0.StylePriority.UseBorderColor = False
        Me.MST_NT_0.StylePriority.UseBorders = False
        Me.MST_NT_0.StylePriority.UseBorderWidth = False
        Me.MST_NT_0.StylePriority.UseFont = False
        Me.MST_NT_0.StylePriority.UseForeColor = False
        Me.MST_NT_0.StylePriority.UseTextAlignment = False
        Me.MST_NT_0.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'MST_NT_1
        '
        Me.MST_NT_1.BorderColor = System.Drawing.Color.Gray
        Me.MST_NT_1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.MST_NT_1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MST_NT_1.ForeColor = System.Drawing.Color.Black
        PointFloat4 = New DevExpress.Utils.PointFloat(312.6318!, 392.8959!)
        Me.MST_NT_1.LocationFloat = PointFloat4
        Me.MST_NT_1.Name = "MST_NT_1"
        PaddingInfo4 = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.MST_NT_1.Padding = PaddingInfo4
        SizeF20 = New System.Drawing.SizeF(15.0!, 19.41663!)
        Me.MST_NT_1.SizeF = SizeF20
        Me.MST_NT_1.StylePriority.UseBorderColor = False
        Me.MST_NT_1.StylePriority.UseBorders = False
        Me.MST_NT_1.StylePriority.UseBorderWidth = False
        Me.MST_NT_1.StylePriority.UseFont = False
        Me.MST_NT_1.StylePriority.UseForeColor = False
        Me.MST_NT_1.StylePriority.UseTextAlignment = False
        Me.MST_NT_1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'MST_NT_6
        '
        Me.MST_NT_6.BorderColor = System.Drawing.Color.Gray
        Me.MST_NT_6.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.MST_NT_6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MST_NT_6.ForeColor = System.Drawing.Color.Black
        PointFloat4 = New DevExpress.Utils.PointFloat(397.6847!, 392.8959!)
        Me.MST_NT_6.LocationFloat = PointFloat4
        Me.MST_NT_6.Name = "MST_NT_6"
        PaddingInfo4 = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.MST_NT_6.Padding = PaddingInfo4
        SizeF20 = New System.Drawing.SizeF(15.0!, 19.41663!)
        Me.MST_NT_6.SizeF = SizeF20
        Me.MST_NT_6.StylePriority.UseBorderColor = False
        Me.MST_NT_6.StylePriority.UseBorders = False
        Me.MST_NT_6.StylePriority.UseBorderWidth = False
        Me.MST_NT_6.StylePriority.UseFont = False
        Me.MST_NT_6.StylePriority.UseForeColor = False
        Me.MST_NT_6.StylePriority.UseTextAlignment = False
        Me.MST_NT_6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'MST_NT_3
        '
        Me.MST_NT_3.BorderColor = System.Drawing.Color.Gray
        Me.MST_NT_3.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.MST_NT_3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MST_NT_3.ForeColor = System.Drawing.Color.Black
        PointFloat4 = New DevExpress.Utils.PointFloat(347.9235!, 392.8959!)
        Me.MST_NT_3.LocationFloat = PointFloat4
        Me.MST_NT_3.Name = "MST_NT_3"
        PaddingInfo4 = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.MST_NT_3.Padding = PaddingInfo4
        SizeF20 = New System.Drawing.SizeF(15.0!, 19.41663!)
        Me.MST_NT_3.SizeF = SizeF20
        Me.MST_NT_3.StylePriority.UseBorderColor = False
        Me.MST_NT_3.StylePriority.UseBorders = False
        Me.MST_NT_3.StylePriority.UseBorderWidth = False
        Me.MST_NT_3.StylePriority.UseFont = False
        Me.MST_NT_3.StylePriority.UseForeColor = False
        Me.MST_NT_3.StylePriority.UseTextAlignment = False
        Me.MST_NT_3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel20
        '
        Me.XrLabel20.AutoWidth = True
        Me.XrLabel20.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel20.ForeColor = System.Drawing.Color.Black
        PointFloat4 = New DevExpress.Utils.PointFloat(103.0098!, 370.8959!)
        Me.XrLabel20.LocationFloat = PointFloat4
        Me.XrLabel20.Name = "XrLabel20"
        PaddingInfo4 = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.Padding = PaddingInfo4
        SizeF20 = New System.Drawing.SizeF(92.03188!, 20.0!)
        Me.XrLabel20.SizeF = SizeF20
        Me.XrLabel20.StylePriority.UseFont = False
        Me.XrLabel20.StylePriority.UseForeColor = False
        Me.XrLabel20.StylePriority.UseTextAlignment = False
        Me.XrLabel20.Text = "(Full name):"
        Me.XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel20.WordWrap = False
        '
        'XrLabel19
        '
        Me.XrLabel19.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel19.ForeColor = System.Drawing.Color.Black
        PointFloat4 = New DevExpress.Utils.PointFloat(3.999996!, 370.8959!)
        Me.XrLabel19.LocationFloat = PointFloat4
        Me.XrLabel19.Name = "XrLabel19"
        PaddingInfo4 = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.Padding = PaddingInfo4
        SizeF20 = New System.Drawing.SizeF(100.1867!, 20.0!)
        Me.XrLabel19.SizeF = SizeF20
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.StylePriority.UseForeColor = False
        Me.XrLabel19.StylePriority.UseTextAlignment = False
        Me.XrLabel19.Text = "[05] Họ và tên"
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel19.WordWrap = False
        '
        'XrLabel18
        '
        Me.XrLabel18.Font = New System.Drawing.Font("Times New Roman", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel18.ForeColor = System.Drawing.Color.Black
        PointFloat4 = New DevExpress.Utils.PointFloat(265.9524!, 345.4792!)
        Me.XrLabel18.LocationFloat = PointFloat4
        Me.XrLabel18.Name = "XrLabel18"
        PaddingInfo4 = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.Padding = PaddingInfo4
        SizeF20 = New System.Drawing.SizeF(330.3212!, 21.41667!)
        Me.XrLabel18.SizeF = SizeF20
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UseForeColor = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        Me.XrLabel18.Text = "(Information of taxpayer)"
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel18.WordWrap = False
        '
        'XrLabel15
        '
        Me.XrLabel15.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel15.ForeColor = System.Drawing.Color.Black
        PointFloat4 = New DevExpress.Utils.PointFloat(4.000012!, 345.4792!)
        Me.XrLabel15.LocationFloat = PointFloat4
        Me.XrLabel15.Name = "XrLabel15"
        PaddingInfo4 = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.Padding = PaddingInfo4
        SizeF20 = New System.Drawing.SizeF(263.9524!, 21.41669!)
        Me.XrLabel15.SizeF = SizeF20
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UseForeColor = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        Me.XrLabel15.Text = "II. THÔNG TIN NGƯỜI NỘP THUẾ"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel15.WordWrap = False
        '
        'XrLabel14
        '
        Me.XrLabel14.AutoWidth = True
        Me.XrLabel14.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel14.ForeColor = System.Drawing.Color.Black
        PointFloat4 = New DevExpress.Utils.PointFloat(108.0098!, 321.4792!)
        Me.XrLabel14.LocationFloat = PointFloat4
        Me.XrLabel14.Name = "XrLabel14"
        PaddingInfo4 = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.Padding = PaddingInfo4
        SizeF20 = New System.Drawing.SizeF(139.8757!, 20.0!)
        Me.XrLabel14.SizeF = SizeF20
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UseForeColor = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = "(Telephone number):"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel14.WordWrap = False
        '
        'XrLabel12
        '
        Me.XrLabel12.AutoWidth = True
        Me.XrLabel12.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel12.ForeColor = System.Drawing.Color.Black
        PointFloat4 = New DevExpress.Utils.PointFloat(85.75613!, 300.4792!)
        Me.XrLabel12.LocationFloat = PointFloat4
        Me.XrLabel12.Name = "XrLabel12"
        PaddingInfo4 = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.Padding = PaddingInfo4
        SizeF20 = New System.Drawing.SizeF(73.58773!, 20.0!)
        Me.XrLabel12.SizeF = SizeF20
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UseForeColor = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = "(Address):"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel12.WordWrap = False
        '
        'MST_9
        '
        Me.MST_9.BorderColor = System.Drawing.Color.Gray
        Me.MST_9.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.MST_9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MST_9.ForeColor = System.Drawing.Color.Black
        PointFloat4 = New DevExpress.Utils.PointFloat(446.6138!, 278.8958!)
        Me.MST_9.LocationFloat = PointFloat4
        Me.MST_9.Name = "MST_9"
        PaddingInfo4 = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.MST_9.Padding = PaddingInfo4
        SizeF20 = New System.Drawing.SizeF(15.0!, 20.0!)
        Me.MST_9.SizeF = SizeF20
        Me.MST_9.StylePriority.UseBorderColor = False
        Me.MST_9.StylePriority.UseBorders = False
        Me.MST_9.StylePriority.UseBorderWidth = False
        Me.MST_9.StylePriority.UseFont = False
        Me.MST_9.StylePriority.UseForeColor = False
        Me.MST_9.StylePriority.UseTextAlignment = False
        Me.MST_9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Lbl_Gach_MST
        '
        Me.Lbl_Gach_MST.AutoWidth = True
        Me.Lbl_Gach_MST.BorderColor = System.Drawing.Color.Gray
        Me.Lbl_Gach_MST.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Italic)
        Me.Lbl_Gach_MST.ForeColor = System.Drawing.Color.Black
        PointFloat4 = New DevExpress.Utils.PointFloat(463.6138!, 278.8958!)
        Me.Lbl_Gach_MST.LocationFloat = PointFloat4
        Me.Lbl_Gach_MST.Name = "Lbl_Gach_MST"
        PaddingInfo4 = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Gach_MST.Padding = PaddingInfo4
        SizeF20 = New System.Drawing.SizeF(8.0!, 20.0!)
        Me.Lbl_Gach_MST.SizeF = SizeF20
        Me.Lbl_Gach_MST.StylePriority.UseBorderColor = False
        Me.Lbl_Gach_MST.StylePriority.UseFont = False
        Me.Lbl_Gach_MST.StylePriority.UseForeColor = False
        Me.Lbl_Gach_MST.StylePriority.UseTextAlignment = False
        Me.Lbl_Gach_MST.Text = "-"
        Me.Lbl_Gach_MST.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'MST_7
        '
        Me.MST_7.BorderColor = System.Drawing.Color.Gray
        Me.MST_7.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.MST_7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MST_7.ForeColor = System.Drawing.Color.Black
        PointFloat4 = New DevExpress.Utils.PointFloat(413.3638!, 278.8958!)
        Me.MST_7.LocationFloat = PointFloat4
        Me.MST_7.Name = "MST_7"
        PaddingInfo4 = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.MST_7.Padding = PaddingInfo4
        SizeF20 = New System.Drawing.SizeF(15.0!, 20.0!)
        Me.MST_7.SizeF = SizeF20
        Me.MST_7.StylePriority.UseBorderColor = False
        Me.MST_7.StylePriority.UseBorders = False
        Me.MST_7.StylePriority.UseBorderWidth = False
        Me.MST_7.StylePriority.UseFont = False
        Me.MST_7.StylePriority.UseForeColor = False
        Me.MST_7.StylePriority.UseTextAlignment = False
        Me.MST_7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'MST_8
        '
        Me.MST_8.BorderColor = System.Drawing.Color.Gray
        Me.MST_8.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.MST_8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MST_8.ForeColor = System.Drawing.Color.Black
        PointFloat4 = New DevExpress.Utils.PointFloat(429.9345!, 278.8958!)
        Me.MST_8.LocationFloat = PointFloat4
        Me.MST_8.Name = "MST_8"
        PaddingInfo4 = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.MST_8.Padding = PaddingInfo4
        SizeF20 = New System.Drawing.SizeF(15.0!, 20.0!)
        Me.MST_8.SizeF = SizeF20
        Me.MST_8.StylePriority.UseBorderColor = False
        Me.MST_8.StylePriority.UseBorders = False
        Me.MST_8.StylePriority.UseBorderWidth = False
        Me.MST_8.StylePriority.UseFont = False
        Me.MST_8.StylePriority.UseForeColor = False
        Me.MST_8.StylePriority.UseTextAlignment = False
        Me.MST_8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'MST_12
        '
        Me.MST_12.BorderColor = System.Drawing.Color.Gray
        Me.MST_12.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.MST_12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MST_12.ForeColor = System.Drawing.Color.Black
        PointFloat4 = New DevExpress.Utils.PointFloat(509.5441!, 278.8958!)
        Me.MST_12.LocationFloat = PointFloat4
        Me.MST_12.Name = "MST_12"
        PaddingInfo4 = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.MST_12.Padding = PaddingInfo4
        SizeF20 = New System.Drawing.SizeF(15.0!, 20.0!)
        Me.MST_12.SizeF = SizeF20
        Me.MST_12.StylePriority.UseBorderColor = False
        Me.MST_12.StylePriority.UseBorders = False
        Me.MST_12.StylePriority.UseBorderWidth = False
        Me.MST_12.StylePriority.UseFont = False
        Me.MST_12.StylePriority.UseForeColor = False
        Me.MST_12.StylePriority.UseTextAlignment = False
        Me.MST_12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'MST_11
        '
        Me.MST_11.BorderColor = System.Drawing.Color.Gray
        Me.MST_11.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.MST_11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MST_11.ForeColor = System.Drawing.Color.Black
        PointFloat4 = New DevExpress.Utils.PointFloat(492.8651!, 278.8958!)
        Me.MST_11.LocationFloat = PointFloat4
        Me.MST_11.Name = "MST_11"
        PaddingInfo4 = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.MST_11.Padding = PaddingInfo4
        SizeF20 = New System.Drawing.SizeF(15.0!, 20.0!)
        Me.MST_11.SizeF = SizeF20
        Me.MST_11.StylePriority.UseBorderColor = False
        Me.MST_11.StylePriority.UseBorders = False
        Me.MST_11.StylePriority.UseBorderWidth = False
        Me.MST_11.StylePriority.UseFont = False
        Me.MST_11.StylePriority.UseForeColor = False
        Me.MST_11.StylePriority.UseTextAlignment = False
        Me.MST_11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'MST_10
        '
        Me.MST_10.BorderColor = System.Drawing.Color.Gray
        Me.MST_10.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.MST_10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MST_10.ForeColor = System.Drawing.Color.Black
        PointFloat4 = New DevExpress.Utils.PointFloat(475.2943!, 278.8958!)
        Me.MST_10.LocationFloat = PointFloat4
        Me.MST_10.Name = "MST_10"
        PaddingInfo4 = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.MST_10.Padding = PaddingInfo4
        SizeF20 = New System.Drawing.SizeF(15.0!, 20.0!)
        Me.MST_10.SizeF = SizeF20
        Me.MST_10.StylePriority.UseBorderColor = False
        Me.MST_10.StylePriority.UseBorders = False
        Me.MST_10.StylePriority.UseBorderWidth = False
        Me.MST_10.StylePriority.UseFont = False
        Me.MST_10.StylePriority.UseForeColor = False
        Me.MST_10.StylePriority.UseTextAlignment = False
        Me.MST_10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'MST_2
        '
        Me.MST_2.BorderColor = System.Drawing.Color.Gray
        Me.MST_2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.MST_2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MST_2.ForeColor = System.Drawing.Color.Black
        PointFloat4 = New DevExpress.Utils.PointFloat(330.2441!, 278.8958!)
        Me.MST_2.LocationFloat = PointFloat4
    End Sub

End Class
