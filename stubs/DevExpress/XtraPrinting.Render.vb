' Part of the DevExpress report stand-in (README, "Stand-ins"): draws laid-out pages with System.Drawing (preview,
' printing) and writes them as PDF with iTextSharp.LGPLv2.Core (texts as text in embedded Liberation fonts). Both
' break texts into the same lines, measured with the fonts' own metrics.
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.IO
Imports DevExpress.XtraReports.UI
Imports iTextSharp.text.pdf

Namespace DevExpress.XtraPrinting

    ''' <summary>Where things go on a page, shared by both renderers and by the layout (report units).</summary>
    Friend NotInheritable Class PageGeometry

        ''' <summary>
        ''' Replaces DevExpress's own drawing and PDF export. PageGeometry turns each laid-out
        ''' PageItem into text lines, line ends, border sides, picture rectangles and QR module
        ''' rectangles, all in report units of 1/100 inch. GdiRenderer, used for preview and
        ''' printing, and PdfRenderer both draw from it, so the two break and place text alike. Text
        ''' is measured, and written to the PDF, with Liberation TrueType files read from this fixed
        ''' folder and cached per file in Fonts, not with the fonts the report names, which is where
        ''' it differs from DevExpress's export.
        ''' </summary>
        Private Const FontFolder As String = "/usr/share/fonts/truetype/liberation2/"
        Private Shared ReadOnly Fonts As New Dictionary(Of String, BaseFont)

        ''' <summary>Serif for Times New Roman, Mono for Courier, Sans for the others.</summary>
        Friend Shared Function Kind(f As Font) As String
            Dim family = If(f.OriginalFontName, f.Name).ToLowerInvariant()
            Return If(family.Contains("times") OrElse family = "liberation serif", "Serif", If(family.Contains("courier"), "Mono", "Sans"))
        End Function

        ''' <summary>The Liberation font that stands for f in its style, embedded with Unicode encoding.</summary>
        Friend Shared Function BaseFontOf(f As Font) As BaseFont
            Dim style = If(f.Bold AndAlso f.Italic, "BoldItalic", If(f.Bold, "Bold", If(f.Italic, "Italic", "Regular")))
            Dim file = FontFolder & "Liberation" & Kind(f) & "-" & style & ".ttf"
            SyncLock Fonts
                If Not Fonts.ContainsKey(file) Then Fonts(file) = BaseFont.CreateFont(file, BaseFont.IDENTITY_H, BaseFont.EMBEDDED)
                Return Fonts(file)
            End SyncLock
        End Function

        Friend Shared Function LineHeight(f As Font) As Single
            ' Lines are spaced at a fixed 1.15 times the font size, not by the font's own line
            ' spacing. For example, 10 pt gives 10 × 1.15 × 100 / 72 ≈ 15.97 report units.
            Return f.SizeInPoints * 1.15F * 100.0F / 72.0F
        End Function

        ''' <summary>Distance from the top of a line to its baseline.</summary>
        Friend Shared Function Baseline(f As Font) As Single
            Dim bf = BaseFontOf(f)
            Dim size = f.SizeInPoints
            Dim ascent = bf.GetFontDescriptor(BaseFont.ASCENT, size), descent = -bf.GetFontDescriptor(BaseFont.DESCENT, size)
            Return ((size * 1.15F - ascent - descent) / 2 + ascent) * 100.0F / 72.0F
        End Function

        ''' <summary>The lines of an item's text: its own line breaks (a label that isn't Multiline shows them as
        ''' spaces) and, when it wraps, the words that fit in the padded width (a word wider than that is broken
        ''' between characters).</summary>
        Friend Shared Function Lines(item As PageItem) As List(Of String)
            Dim result As New List(Of String)
            If String.IsNullOrEmpty(item.Text) Then Return result
            Dim bf = BaseFontOf(item.Font)
            Dim size = item.Font.SizeInPoints
            Dim width = item.Padding.Deflate(item.Bounds).Width * 0.72F
            Dim fits = Function(s As String) bf.GetWidthPoint(s, size) <= width
            Dim text = item.Text.Replace(vbCrLf, vbLf).Replace(vbCr, vbLf)
            If Not item.Multiline Then text = text.Replace(vbLf, " ")
            For Each paragraph In text.Split(CChar(vbLf))
                If Not item.WordWrap Then
                    result.Add(paragraph)
                    Continue For
                End If
                Dim line = ""
                For Each word In paragraph.Split(" "c)
                    Dim candidate = If(line = "", word, line & " " & word)
                    If line = "" OrElse fits(candidate) Then
                        line = candidate
                    Else
                        result.Add(line)
                        line = word
                    End If
                    While line.Length > 1 AndAlso Not fits(line)
                        Dim n = line.Length - 1
                        While n > 1 AndAlso Not fits(line.Substring(0, n))
                            n -= 1
                        End While
                        result.Add(line.Substring(0, n))
                        line = line.Substring(n)
                    End While
                Next
                result.Add(line)
            Next
            Return result
        End Function

        ''' <summary>The lines of an item that lie within it, with the top of each (a text taller than its control
        ''' loses the lines that fall outside).</summary>
        Friend Shared Function PlacedLines(item As PageItem) As List(Of Tuple(Of String, Single))
            Dim all = Lines(item)
            Dim lineHeight = PageGeometry.LineHeight(item.Font)
            Dim top = TextTop(item, all.Count)
            Dim result As New List(Of Tuple(Of String, Single))
            For i = 0 To all.Count - 1
                Dim y = top + i * lineHeight
                If y >= item.Bounds.Top - 1 AndAlso y + lineHeight <= item.Bounds.Bottom + 1 Then result.Add(Tuple.Create(all(i), y))
            Next
            Return result
        End Function

        ''' <summary>The height a text item needs to show all its lines.</summary>
        Friend Shared Function NeededHeight(item As PageItem) As Single
            If String.IsNullOrEmpty(item.Text) Then Return 0
            Return Lines(item).Count * LineHeight(item.Font) + item.Bounds.Height - item.Padding.Deflate(item.Bounds).Height
        End Function

        ''' <summary>The top of the first of count lines, aligned in the padded item.</summary>
        Friend Shared Function TextTop(item As PageItem, count As Integer) As Single
            Dim inner = item.Padding.Deflate(item.Bounds)
            Dim free = inner.Height - count * LineHeight(item.Font)
            Return inner.Top + Vertical(item.Alignment) * free / 2
        End Function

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

        ''' <summary>The x a line is aligned to: the padded left edge, centre or right edge.</summary>
        Friend Shared Function TextX(item As PageItem) As Single
            Dim inner = item.Padding.Deflate(item.Bounds)
            Return inner.Left + Horizontal(item.Alignment) * inner.Width / 2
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

        ''' <summary>The bordered sides of an item as lines.</summary>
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

        ''' <summary>Pictures first, so that no text is hidden under one.</summary>
        Friend Shared Function DrawOrder(page As Page) As IEnumerable(Of PageItem)
            Return page.Items.Where(Function(i) i.Visible).OrderBy(Function(i) If(i.Kind = ItemKind.Picture OrElse i.Kind = ItemKind.QRCode, 0, 1))
        End Function

    End Class

    ''' <summary>Draws pages on a Graphics whose world unit is the report unit (1/100 inch).</summary>
    Friend Class GdiRenderer

        Friend Shared Sub DrawPage(g As Graphics, page As Page)
            g.SmoothingMode = SmoothingMode.AntiAlias
            g.TextRenderingHint = System.Drawing.Text.TextRenderingHint.AntiAlias
            DrawWatermark(g, page)
            For Each item In PageGeometry.DrawOrder(page)
                Select Case item.Kind
                    Case ItemKind.Text
                        DrawText(g, item)
                    Case ItemKind.Line
                        Using pen As New Pen(item.ForeColor, item.LineWidth * 100.0F / 96.0F)
                            Dim a As PointF, b As PointF
                            PageGeometry.LineEnds(item, a, b)
                            g.DrawLine(pen, a, b)
                        End Using
                    Case ItemKind.Picture
                        If item.Image IsNot Nothing Then g.DrawImage(item.Image, PageGeometry.PictureRect(item))
                    Case ItemKind.QRCode
                        PageGeometry.DrawModules(item, Sub(r) g.FillRectangle(Brushes.Black, r))
                End Select
                DrawBorders(g, item)
            Next
        End Sub

        Private Shared Sub DrawWatermark(g As Graphics, page As Page)
            Dim w = page.Watermark
            Dim area As New RectangleF(0, 0, page.Width, page.Height)
            If w.Image IsNot Nothing Then
                Using attributes As New ImageAttributes
                    attributes.SetColorMatrix(New ColorMatrix With {.Matrix33 = (255 - w.ImageTransparency) / 255.0F})
                    Dim r = PageGeometry.WatermarkImageRect(w, area)
                    g.DrawImage(w.Image, Rectangle.Round(r), 0, 0, w.Image.Width, w.Image.Height, GraphicsUnit.Pixel, attributes)
                End Using
            End If
            If w.Text <> "" Then
                Dim state = g.Save()
                g.TranslateTransform(area.Width / 2, area.Height / 2)
                g.RotateTransform(-PageGeometry.WatermarkAngle(area))
                ' The watermark text is always red here; any colour set on the watermark is not
                ' used.
                Using font = WorldFont(w.Font), brush As New SolidBrush(Color.FromArgb(255 - w.TextTransparency, Color.Red)),
                      format As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
                    g.DrawString(w.Text, font, brush, 0, 0, format)
                End Using
                g.Restore(state)
            End If
        End Sub

        Private Shared Sub DrawText(g As Graphics, item As PageItem)
            Dim lines = PageGeometry.PlacedLines(item)
            If lines.Count = 0 Then Return
            Dim x = PageGeometry.TextX(item)
            Using font = WorldFont(item.Font), brush As New SolidBrush(item.ForeColor), format As New StringFormat(StringFormat.GenericTypographic)
                Dim h = PageGeometry.Horizontal(item.Alignment)
                format.Alignment = If(h = 0, StringAlignment.Near, If(h = 1, StringAlignment.Center, StringAlignment.Far))
                format.FormatFlags = StringFormatFlags.NoWrap Or StringFormatFlags.MeasureTrailingSpaces
                ' GDI puts the font's ascent under the point it is given; the line's baseline decides where that is.
                Dim offset = PageGeometry.Baseline(item.Font) - font.FontFamily.GetCellAscent(font.Style) * font.Size / font.FontFamily.GetEmHeight(font.Style)
                For Each line In lines
                    g.DrawString(line.Item1, font, brush, x, line.Item2 + offset, format)
                Next
            End Using
        End Sub

        Private Shared Sub DrawBorders(g As Graphics, item As PageItem)
            ' Only DashDotDot is honoured, and every other BorderDashStyle is drawn solid, whereas
            ' DevExpress also draws its dash, dot and double styles.
            If item.Borders = BorderSide.None OrElse item.BorderWidth <= 0 Then Return
            Using pen As New Pen(item.BorderColor, item.BorderWidth * 100.0F / 96.0F)
                If item.BorderDashStyle = BorderDashStyle.DashDotDot Then pen.DashStyle = DashStyle.DashDotDot
                For Each side In PageGeometry.Sides(item)
                    g.DrawLine(pen, side.Item1, side.Item2)
                Next
            End Using
        End Sub

        ''' <summary>A font whose size is given in world units, so that it follows the Graphics transform; a family
        ''' that isn't installed is drawn in the Liberation font that stands for it, as in the PDF.</summary>
        Private Shared Function WorldFont(f As Font) As Font
            Dim family = If(f.OriginalFontName Is Nothing OrElse f.Name = f.OriginalFontName, f.FontFamily, New FontFamily("Liberation " & PageGeometry.Kind(f)))
            Return New Font(family, f.SizeInPoints * 100.0F / 72.0F, f.Style, GraphicsUnit.World)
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
                        ' Points with a scale rather than PageUnit Display, which Mono leaves out of the text's size.
                        e.Graphics.PageUnit = GraphicsUnit.Point
                        e.Graphics.ScaleTransform(0.72F, 0.72F)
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

        Private Const K As Single = 0.72F

        Private ReadOnly _cb As PdfContentByte
        Private ReadOnly _height As Single

        Private Sub New(cb As PdfContentByte, height As Single)
            _cb = cb
            _height = height
        End Sub

        Friend Shared Sub Export(pages As List(Of Page), path As String)
            Using stream As New FileStream(path, FileMode.Create)
                Dim document As New iTextSharp.text.Document(New iTextSharp.text.Rectangle(pages(0).Width * K, pages(0).Height * K), 0, 0, 0, 0)
                Dim writer = PdfWriter.GetInstance(document, stream)
                document.Open()
                For index = 0 To pages.Count - 1
                    If index > 0 Then
                        document.SetPageSize(New iTextSharp.text.Rectangle(pages(index).Width * K, pages(index).Height * K))
                        document.NewPage()
                    End If
                    writer.PageEmpty = False
                    Call New PdfRenderer(writer.DirectContent, pages(index).Height).DrawPage(pages(index))
                Next
                document.Close()
            End Using
        End Sub

        Private Sub DrawPage(page As Page)
            DrawWatermark(page)
            For Each item In PageGeometry.DrawOrder(page)
                Select Case item.Kind
                    Case ItemKind.Text
                        DrawText(item)
                    Case ItemKind.Line
                        Dim a As PointF, b As PointF
                        PageGeometry.LineEnds(item, a, b)
                        _cb.SetColorStroke(New iTextSharp.text.BaseColor(item.ForeColor))
                        _cb.SetLineWidth(item.LineWidth * K * 100.0F / 96.0F)
                        _cb.MoveTo(a.X * K, PdfY(a.Y))
                        _cb.LineTo(b.X * K, PdfY(b.Y))
                        _cb.Stroke()
                    Case ItemKind.Picture
                        If item.Image IsNot Nothing Then AddImage(item.Image, PageGeometry.PictureRect(item), 1)
                    Case ItemKind.QRCode
                        _cb.SetColorFill(iTextSharp.text.BaseColor.Black)
                        PageGeometry.DrawModules(item, Sub(r) _cb.Rectangle(r.X * K, PdfY(r.Bottom), r.Width * K, r.Height * K))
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
            Dim area As New RectangleF(0, 0, page.Width, page.Height)
            If w.Image IsNot Nothing Then AddImage(w.Image, PageGeometry.WatermarkImageRect(w, area), (255 - w.ImageTransparency) / 255.0F)
            If w.Text <> "" Then
                Dim size = w.Font.SizeInPoints
                _cb.SaveState()
                _cb.SetGState(New PdfGState With {.FillOpacity = (255 - w.TextTransparency) / 255.0F})
                _cb.BeginText()
                _cb.SetFontAndSize(PageGeometry.BaseFontOf(w.Font), size)
                _cb.SetColorFill(iTextSharp.text.BaseColor.Red)
                _cb.ShowTextAligned(iTextSharp.text.Element.ALIGN_CENTER, w.Text, area.Width / 2 * K, PdfY(area.Height / 2) - size / 3, PageGeometry.WatermarkAngle(area))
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
            If opacity < 1 Then _cb.SetGState(New PdfGState With {.FillOpacity = opacity})
            _cb.AddImage(pdfImage)
            _cb.RestoreState()
        End Sub

        ''' <summary>Writes the item's lines as text, aligned.</summary>
        Private Sub DrawText(item As PageItem)
            Dim lines = PageGeometry.PlacedLines(item)
            If lines.Count = 0 Then Return
            Dim baseline = PageGeometry.Baseline(item.Font)
            Dim x = PageGeometry.TextX(item) * K
            Dim h = PageGeometry.Horizontal(item.Alignment)
            Dim align = If(h = 0, iTextSharp.text.Element.ALIGN_LEFT, If(h = 1, iTextSharp.text.Element.ALIGN_CENTER, iTextSharp.text.Element.ALIGN_RIGHT))
            _cb.BeginText()
            _cb.SetFontAndSize(PageGeometry.BaseFontOf(item.Font), item.Font.SizeInPoints)
            _cb.SetColorFill(New iTextSharp.text.BaseColor(item.ForeColor))
            For Each line In lines
                _cb.ShowTextAligned(align, line.Item1, x, PdfY(line.Item2 + baseline), 0)
            Next
            _cb.EndText()
        End Sub

        Private Sub DrawBorders(item As PageItem)
            ' As in the GDI renderer, only DashDotDot gets a dash pattern, and other border styles
            ' come out solid.
            If item.Borders = BorderSide.None OrElse item.BorderWidth <= 0 Then Return
            _cb.SaveState()
            _cb.SetColorStroke(New iTextSharp.text.BaseColor(item.BorderColor))
            _cb.SetLineWidth(item.BorderWidth * K * 100.0F / 96.0F)
            If item.BorderDashStyle = BorderDashStyle.DashDotDot Then _cb.SetLineDash({3.0F, 1.0F, 1.0F, 1.0F, 1.0F, 1.0F}, 0)
            For Each side In PageGeometry.Sides(item)
                _cb.MoveTo(side.Item1.X * K, PdfY(side.Item1.Y))
                _cb.LineTo(side.Item2.X * K, PdfY(side.Item2.Y))
            Next
            _cb.Stroke()
            _cb.RestoreState()
        End Sub

    End Class

End Namespace
