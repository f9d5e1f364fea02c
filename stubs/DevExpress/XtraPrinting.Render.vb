' Part of the DevExpress report stand-in (README, "Stand-ins"): draws laid-out pages with System.Drawing (preview,
' printing) and writes them as PDF with iTextSharp.LGPLv2.Core (texts as text in embedded Liberation fonts).
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.IO
Imports DevExpress.XtraReports.UI

Namespace DevExpress.XtraPrinting

    ''' <summary>Draws pages on a Graphics whose world unit is the report unit (1/100 inch).</summary>
    Friend Class GdiRenderer

        Friend Shared Sub DrawPage(g As Graphics, page As Page)
            g.SmoothingMode = SmoothingMode.AntiAlias
            g.TextRenderingHint = System.Drawing.Text.TextRenderingHint.AntiAlias
            DrawWatermark(g, page)
            ' Pictures first, so that no text is hidden under one.
            For Each item In page.Items.Where(Function(i) i.Visible).OrderBy(Function(i) If(i.Kind = ItemKind.Picture OrElse i.Kind = ItemKind.QRCode, 0, 1))
                Select Case item.Kind
                    Case ItemKind.Text
                        DrawText(g, item)
                    Case ItemKind.Line
                        Using pen As New Pen(item.ForeColor, item.LineWidth * 100.0F / 96.0F)
                            Dim a As PointF, b As PointF
                            LineEnds(item, a, b)
                            g.DrawLine(pen, a, b)
                        End Using
                    Case ItemKind.Picture
                        If item.Image IsNot Nothing Then g.DrawImage(item.Image, PictureRect(item))
                    Case ItemKind.QRCode
                        DrawModules(item, Sub(r) g.FillRectangle(Brushes.Black, r))
                End Select
                DrawBorders(g, item)
            Next
        End Sub

        Private Shared Sub DrawWatermark(g As Graphics, page As Page)
            Dim w = page.Watermark
            If w Is Nothing Then Return
            Dim area As New RectangleF(0, 0, page.Width, page.Height)
            If w.Image IsNot Nothing Then
                Using attributes As New ImageAttributes
                    attributes.SetColorMatrix(New ColorMatrix With {.Matrix33 = (255 - w.ImageTransparency) / 255.0F})
                    Dim r = WatermarkImageRect(w, area)
                    g.DrawImage(w.Image, Rectangle.Round(r), 0, 0, w.Image.Width, w.Image.Height, GraphicsUnit.Pixel, attributes)
                End Using
            End If
            If w.Text <> "" Then
                Dim state = g.Save()
                g.TranslateTransform(area.Width / 2, area.Height / 2)
                g.RotateTransform(-WatermarkAngle(area))
                Using font = WorldFont(w.Font), brush As New SolidBrush(Color.FromArgb(255 - w.TextTransparency, Color.Red)),
                      format As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
                    g.DrawString(w.Text, font, brush, 0, 0, format)
                End Using
                g.Restore(state)
            End If
        End Sub

        Private Shared Sub DrawText(g As Graphics, item As PageItem)
            If item.Text = "" Then Return
            Dim inner = item.Padding.Deflate(item.Bounds)
            Using font = WorldFont(item.Font), brush As New SolidBrush(item.ForeColor), format As New StringFormat
                Dim h = Horizontal(item.Alignment)
                format.Alignment = If(h = 0, StringAlignment.Near, If(h = 1, StringAlignment.Center, StringAlignment.Far))
                Dim v = Vertical(item.Alignment)
                format.LineAlignment = If(v = 0, StringAlignment.Near, If(v = 1, StringAlignment.Center, StringAlignment.Far))
                If Not item.WordWrap Then format.FormatFlags = StringFormatFlags.NoWrap
                g.DrawString(item.Text, font, brush, inner, format)
            End Using
        End Sub

        Private Shared Sub DrawBorders(g As Graphics, item As PageItem)
            If item.Borders = BorderSide.None OrElse item.BorderWidth <= 0 Then Return
            Using pen As New Pen(item.BorderColor, item.BorderWidth * 100.0F / 96.0F)
                If item.BorderDashStyle = BorderDashStyle.DashDotDot Then pen.DashStyle = DashStyle.DashDotDot
                For Each side In Sides(item)
                    g.DrawLine(pen, side.Item1, side.Item2)
                Next
            End Using
        End Sub

        ''' <summary>A font whose size is given in world units, so that it follows the Graphics transform.</summary>
        Friend Shared Function WorldFont(f As Font) As Font
            Return New Font(f.FontFamily, f.SizeInPoints * 100.0F / 72.0F, f.Style, GraphicsUnit.World)
        End Function

        ''' <summary>Prints the pages on printerName (the default printer when that name isn't installed).</summary>
        Friend Shared Sub Print(pages As List(Of Page), printerName As String, landscape As Boolean)
            Using document As New PrintDocument
                If printerName <> "" AndAlso PrinterSettings.InstalledPrinters.Cast(Of String)().Contains(printerName) Then
                    document.PrinterSettings.PrinterName = printerName
                End If
                document.PrintController = New StandardPrintController
                Dim first = pages(0)
                document.DefaultPageSettings.Landscape = landscape
                document.DefaultPageSettings.PaperSize = If(landscape, New PaperSize("Report", CInt(first.Height), CInt(first.Width)), New PaperSize("Report", CInt(first.Width), CInt(first.Height)))
                document.DefaultPageSettings.Margins = New Margins(0, 0, 0, 0)
                Dim index = 0
                AddHandler document.PrintPage,
                    Sub(sender As Object, e As PrintPageEventArgs)
                        e.Graphics.PageUnit = GraphicsUnit.Display
                        e.Graphics.TranslateTransform(-e.PageSettings.HardMarginX, -e.PageSettings.HardMarginY)
                        DrawPage(e.Graphics, pages(index))
                        index += 1
                        e.HasMorePages = index < pages.Count
                    End Sub
                document.Print()
            End Using
        End Sub

    End Class

    ''' <summary>Writes pages as a PDF: 1/100 inch of the report is 0.72 point.</summary>
    Friend Class PdfRenderer

        Private Const FontFolder As String = "/usr/share/fonts/truetype/liberation2/"
        Private Const K As Single = 0.72F

        Private ReadOnly _fonts As New Dictionary(Of String, iTextSharp.text.pdf.BaseFont)
        Private _cb As iTextSharp.text.pdf.PdfContentByte
        Private _height As Single

        Friend Shared Sub Export(pages As List(Of Page), path As String)
            Dim renderer As New PdfRenderer
            Using stream As New FileStream(path, FileMode.Create)
                Dim document As New iTextSharp.text.Document(New iTextSharp.text.Rectangle(pages(0).Width * K, pages(0).Height * K), 0, 0, 0, 0)
                Dim writer = iTextSharp.text.pdf.PdfWriter.GetInstance(document, stream)
                document.Open()
                For index = 0 To pages.Count - 1
                    If index > 0 Then
                        document.SetPageSize(New iTextSharp.text.Rectangle(pages(index).Width * K, pages(index).Height * K))
                        document.NewPage()
                    End If
                    writer.PageEmpty = False
                    renderer._cb = writer.DirectContent
                    renderer._height = pages(index).Height
                    renderer.DrawPage(pages(index))
                Next
                document.Close()
            End Using
        End Sub

        Private Sub DrawPage(page As Page)
            DrawWatermark(page)
            For Each item In page.Items.Where(Function(i) i.Visible).OrderBy(Function(i) If(i.Kind = ItemKind.Picture OrElse i.Kind = ItemKind.QRCode, 0, 1))
                Select Case item.Kind
                    Case ItemKind.Text
                        DrawText(item)
                    Case ItemKind.Line
                        Dim a As PointF, b As PointF
                        GdiRenderer.LineEnds(item, a, b)
                        _cb.SetColorStroke(New iTextSharp.text.BaseColor(item.ForeColor))
                        _cb.SetLineWidth(item.LineWidth * K * 100.0F / 96.0F)
                        _cb.MoveTo(a.X * K, PdfY(a.Y))
                        _cb.LineTo(b.X * K, PdfY(b.Y))
                        _cb.Stroke()
                    Case ItemKind.Picture
                        If item.Image IsNot Nothing Then AddImage(item.Image, GdiRenderer.PictureRect(item), 1)
                    Case ItemKind.QRCode
                        _cb.SetColorFill(iTextSharp.text.BaseColor.Black)
                        GdiRenderer.DrawModules(item, Sub(r)
                                                          _cb.Rectangle(r.X * K, PdfY(r.Bottom), r.Width * K, r.Height * K)
                                                      End Sub)
                        _cb.Fill()
                End Select
                DrawBorders(item)
            Next
        End Sub

        Private Function PdfY(y As Single) As Single
            Return (_height - y) * K
        End Function

        Private Sub DrawWatermark(page As Page)
            Dim w = page.Watermark
            If w Is Nothing Then Return
            Dim area As New RectangleF(0, 0, page.Width, page.Height)
            If w.Image IsNot Nothing Then AddImage(w.Image, GdiRenderer.WatermarkImageRect(w, area), (255 - w.ImageTransparency) / 255.0F)
            If w.Text <> "" Then
                _cb.SaveState()
                _cb.SetGState(New iTextSharp.text.pdf.PdfGState With {.FillOpacity = (255 - w.TextTransparency) / 255.0F})
                Dim font = BaseFontOf(w.Font)
                Dim size = w.Font.SizeInPoints
                _cb.BeginText()
                _cb.SetFontAndSize(font, size)
                _cb.SetColorFill(iTextSharp.text.BaseColor.Red)
                _cb.ShowTextAligned(iTextSharp.text.Element.ALIGN_CENTER, w.Text, area.Width / 2 * K, PdfY(area.Height / 2) - size / 3, GdiRenderer.WatermarkAngle(area))
                _cb.EndText()
                _cb.RestoreState()
            End If
        End Sub

        Private Sub AddImage(image As Image, r As RectangleF, opacity As Single)
            Dim pdfImage As iTextSharp.text.Image
            Using png As New MemoryStream
                image.Save(png, ImageFormat.Png)
                pdfImage = iTextSharp.text.Image.GetInstance(png.ToArray())
            End Using
            pdfImage.ScaleAbsolute(r.Width * K, r.Height * K)
            pdfImage.SetAbsolutePosition(r.X * K, PdfY(r.Bottom))
            _cb.SaveState()
            If opacity < 1 Then _cb.SetGState(New iTextSharp.text.pdf.PdfGState With {.FillOpacity = opacity})
            _cb.AddImage(pdfImage)
            _cb.RestoreState()
        End Sub

        ''' <summary>Wraps the text at the padded width and writes its lines, aligned, clipped to the control.</summary>
        Private Sub DrawText(item As PageItem)
            If item.Text = "" Then Return
            Dim inner = item.Padding.Deflate(item.Bounds)
            Dim font = BaseFontOf(item.Font)
            Dim size = item.Font.SizeInPoints
            Dim lines = Wrap(item.Text, font, size, inner.Width * K, item.WordWrap)
            Dim lineHeight = size * 1.15F
            Dim textHeight = lines.Count * lineHeight
            Dim top = inner.Y * K
            Select Case GdiRenderer.Vertical(item.Alignment)
                Case 1 : top += (inner.Height * K - textHeight) / 2
                Case 2 : top += inner.Height * K - textHeight
            End Select
            Dim h = GdiRenderer.Horizontal(item.Alignment)
            Dim x = If(h = 0, inner.Left, If(h = 1, inner.Left + inner.Width / 2, inner.Right)) * K
            Dim align = If(h = 0, iTextSharp.text.Element.ALIGN_LEFT, If(h = 1, iTextSharp.text.Element.ALIGN_CENTER, iTextSharp.text.Element.ALIGN_RIGHT))
            Dim ascent = font.GetFontDescriptor(iTextSharp.text.pdf.BaseFont.ASCENT, size)
            _cb.SaveState()
            _cb.Rectangle(item.Bounds.X * K, PdfY(item.Bounds.Bottom), item.Bounds.Width * K, item.Bounds.Height * K)
            _cb.Clip()
            _cb.NewPath()
            _cb.BeginText()
            _cb.SetFontAndSize(font, size)
            _cb.SetColorFill(New iTextSharp.text.BaseColor(item.ForeColor))
            For i = 0 To lines.Count - 1
                Dim baseline = top + i * lineHeight + (lineHeight - size) / 2 + ascent
                _cb.ShowTextAligned(align, lines(i), x, _height * K - baseline, 0)
            Next
            _cb.EndText()
            _cb.RestoreState()
        End Sub

        ''' <summary>The lines of text: its own line breaks, and with wrap the words that fit in width (points).</summary>
        Private Shared Function Wrap(text As String, font As iTextSharp.text.pdf.BaseFont, size As Single, width As Single, wordWrap As Boolean) As List(Of String)
            Dim lines As New List(Of String)
            For Each paragraph In text.Replace(vbCrLf, vbLf).Replace(vbCr, vbLf).Split(CChar(vbLf))
                If Not wordWrap Then
                    lines.Add(paragraph)
                    Continue For
                End If
                Dim line = ""
                For Each word In paragraph.Split(" "c)
                    Dim candidate = If(line = "", word, line & " " & word)
                    If line = "" OrElse font.GetWidthPoint(candidate, size) <= width Then
                        line = candidate
                    Else
                        lines.Add(line)
                        line = word
                    End If
                    ' A word wider than the line is broken between characters.
                    While line.Length > 1 AndAlso font.GetWidthPoint(line, size) > width
                        Dim n = line.Length - 1
                        While n > 1 AndAlso font.GetWidthPoint(line.Substring(0, n), size) > width
                            n -= 1
                        End While
                        lines.Add(line.Substring(0, n))
                        line = line.Substring(n)
                    End While
                Next
                lines.Add(line)
            Next
            Return lines
        End Function

        Private Sub DrawBorders(item As PageItem)
            If item.Borders = BorderSide.None OrElse item.BorderWidth <= 0 Then Return
            _cb.SaveState()
            _cb.SetColorStroke(New iTextSharp.text.BaseColor(item.BorderColor))
            _cb.SetLineWidth(item.BorderWidth * K * 100.0F / 96.0F)
            If item.BorderDashStyle = BorderDashStyle.DashDotDot Then _cb.SetLineDash({3.0F, 1.0F, 1.0F, 1.0F, 1.0F, 1.0F}, 0)
            For Each side In GdiRenderer.Sides(item)
                _cb.MoveTo(side.Item1.X * K, PdfY(side.Item1.Y))
                _cb.LineTo(side.Item2.X * K, PdfY(side.Item2.Y))
            Next
            _cb.Stroke()
            _cb.RestoreState()
        End Sub

        ''' <summary>The Liberation font that stands for the font's family (Times New Roman: Serif, Courier: Mono,
        ''' others: Sans) in its style, embedded with Unicode encoding.</summary>
        Private Function BaseFontOf(f As Font) As iTextSharp.text.pdf.BaseFont
            Dim family = f.Name.ToLowerInvariant()
            Dim name = If(family.Contains("times"), "Serif", If(family.Contains("courier"), "Mono", "Sans"))
            Dim style = If(f.Bold AndAlso f.Italic, "BoldItalic", If(f.Bold, "Bold", If(f.Italic, "Italic", "Regular")))
            Dim file = FontFolder & "Liberation" & name & "-" & style & ".ttf"
            If Not _fonts.ContainsKey(file) Then
                _fonts(file) = iTextSharp.text.pdf.BaseFont.CreateFont(file, iTextSharp.text.pdf.BaseFont.IDENTITY_H, iTextSharp.text.pdf.BaseFont.EMBEDDED)
            End If
            Return _fonts(file)
        End Function

    End Class

    ' Geometry shared by both renderers.
    Partial Friend Class GdiRenderer

        ''' <summary>0 left, 1 centre, 2 right (justified text is set flush left).</summary>
        Friend Shared Function Horizontal(a As TextAlignment) As Integer
            Select Case a
                Case TextAlignment.TopCenter, TextAlignment.MiddleCenter, TextAlignment.BottomCenter : Return 1
                Case TextAlignment.TopRight, TextAlignment.MiddleRight : Return 2
                Case Else : Return 0
            End Select
        End Function

        ''' <summary>0 top, 1 middle, 2 bottom.</summary>
        Friend Shared Function Vertical(a As TextAlignment) As Integer
            Select Case a
                Case TextAlignment.MiddleLeft, TextAlignment.MiddleCenter, TextAlignment.MiddleRight, TextAlignment.MiddleJustify : Return 1
                Case TextAlignment.BottomCenter : Return 2
                Case Else : Return 0
            End Select
        End Function

        Friend Shared Sub LineEnds(item As PageItem, ByRef a As PointF, ByRef b As PointF)
            Dim r = item.Bounds
            Select Case item.LineDirection
                Case LineDirection.Horizontal
                    a = New PointF(r.Left, r.Top + r.Height / 2) : b = New PointF(r.Right, r.Top + r.Height / 2)
                Case LineDirection.Vertical
                    a = New PointF(r.Left + r.Width / 2, r.Top) : b = New PointF(r.Left + r.Width / 2, r.Bottom)
                Case LineDirection.Slant
                    a = New PointF(r.Left, r.Bottom) : b = New PointF(r.Right, r.Top)
                Case Else
                    a = New PointF(r.Left, r.Top) : b = New PointF(r.Right, r.Bottom)
            End Select
        End Sub

        Friend Shared Function Sides(item As PageItem) As List(Of Tuple(Of PointF, PointF))
            Dim r = item.Bounds
            Dim result As New List(Of Tuple(Of PointF, PointF))
            If item.Borders.HasFlag(BorderSide.Left) Then result.Add(Tuple.Create(New PointF(r.Left, r.Top), New PointF(r.Left, r.Bottom)))
            If item.Borders.HasFlag(BorderSide.Top) Then result.Add(Tuple.Create(New PointF(r.Left, r.Top), New PointF(r.Right, r.Top)))
            If item.Borders.HasFlag(BorderSide.Right) Then result.Add(Tuple.Create(New PointF(r.Right, r.Top), New PointF(r.Right, r.Bottom)))
            If item.Borders.HasFlag(BorderSide.Bottom) Then result.Add(Tuple.Create(New PointF(r.Left, r.Bottom), New PointF(r.Right, r.Bottom)))
            Return result
        End Function

        ''' <summary>Where a picture is drawn: the whole control, or with ZoomImage the largest centred rectangle of
        ''' the image's proportions.</summary>
        Friend Shared Function PictureRect(item As PageItem) As RectangleF
            If item.Sizing = ImageSizeMode.ZoomImage Then Return Fit(item.Image, item.Bounds)
            Return item.Bounds
        End Function

        Friend Shared Function WatermarkImageRect(w As XRWatermark, area As RectangleF) As RectangleF
            If w.ImageViewMode = Drawing.ImageViewMode.Zoom Then Return Fit(w.Image, area)
            Return area
        End Function

        Private Shared Function Fit(image As Image, r As RectangleF) As RectangleF
            Dim scale = Math.Min(r.Width / image.Width, r.Height / image.Height)
            Dim w = image.Width * scale, h = image.Height * scale
            Return New RectangleF(r.X + (r.Width - w) / 2, r.Y + (r.Height - h) / 2, w, h)
        End Function

        ''' <summary>The watermark text runs from the lower left to the upper right corner (degrees).</summary>
        Friend Shared Function WatermarkAngle(area As RectangleF) As Single
            Return CSng(Math.Atan2(area.Height, area.Width) * 180 / Math.PI)
        End Function

        ''' <summary>Calls fill for each dark module of a QR code, the code centred in the padded control.</summary>
        Friend Shared Sub DrawModules(item As PageItem, fill As Action(Of RectangleF))
            If item.Modules Is Nothing OrElse item.Modules.Count = 0 Then Return
            Dim inner = item.Padding.Deflate(item.Bounds)
            Dim n = item.Modules.Count
            Dim size = Math.Min(inner.Width, inner.Height) / n
            Dim left = inner.X + (inner.Width - size * n) / 2
            Dim top = inner.Y + (inner.Height - size * n) / 2
            For y = 0 To n - 1
                For x = 0 To n - 1
                    If item.Modules(y)(x) Then fill(New RectangleF(left + x * size, top + y * size, size, size))
                Next
            Next
        End Sub

    End Class

End Namespace
