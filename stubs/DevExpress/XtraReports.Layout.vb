' Part of the DevExpress report stand-in (README, "Stand-ins"): lays a report's bands out on pages, as
' XtraReport.CreateDocument does, and raises PrintOnPage once the page count is known.
Imports System.Data
Imports System.Drawing
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    Friend Class DocumentBuilder

        ''' <summary>A band to print, with its data row and the group headers repeated on a page that starts before
        ''' it.</summary>
        Private Class Printed
            Friend Band As Band
            Friend Row As DataRow
            Friend Repeats As List(Of Printed)
        End Class

        Private Class BandRender
            Friend ReadOnly Items As New List(Of PageItem)
            Friend Height As Single
        End Class

        Private ReadOnly _report As XtraReport
        Private ReadOnly _watermark As XRWatermark
        Private ReadOnly _pages As New List(Of Page)
        Private _page As Page
        ' Next free position, first position under the page header and repeated headers, end of the page body.
        Private _y, _top, _bottom As Single

        Friend Sub New(report As XtraReport)
            _report = report
            Dim w = report.Watermark
            _watermark = New XRWatermark With {.Text = w.Text, .Font = w.Font, .TextTransparency = w.TextTransparency,
                .Image = w.Image, .ImageViewMode = w.ImageViewMode, .ImageTransparency = w.ImageTransparency}
        End Sub

        Friend Function Build() As List(Of Page)
            Dim sequence As New List(Of Printed)
            AddBands(_report, sequence, New List(Of Printed))
            NewPage(New List(Of Printed))
            For Each p In sequence
                Place(p)
            Next
            Return _pages
        End Function

        ''' <summary>The bands of a report or detail report in print order: report header, group headers (outer
        ''' first), for each row the detail and the detail reports, group footers (inner first).</summary>
        Private Sub AddBands(owner As XtraReportBase, sequence As List(Of Printed), open As List(Of Printed))
            Dim rows = DataRows(owner)
            Dim opened As New List(Of Printed)
            For Each b In owner.Bands.OfType(Of ReportHeaderBand)()
                sequence.Add(New Printed With {.Band = b, .Repeats = New List(Of Printed)(open)})
            Next
            For Each b In owner.Bands.OfType(Of GroupHeaderBand)().OrderByDescending(Function(g) g.Level)
                Dim p = New Printed With {.Band = b, .Row = rows(0), .Repeats = New List(Of Printed)(open)}
                sequence.Add(p)
                If b.RepeatEveryPage Then
                    open.Add(p)
                    opened.Add(p)
                End If
            Next
            For Each row In rows
                For Each b In owner.Bands.OfType(Of DetailBand)()
                    sequence.Add(New Printed With {.Band = b, .Row = row, .Repeats = New List(Of Printed)(open)})
                Next
                For Each b In owner.Bands.OfType(Of DetailReportBand)().OrderBy(Function(d) d.Level)
                    AddBands(b, sequence, open)
                Next
            Next
            For Each b In owner.Bands.OfType(Of GroupFooterBand)().OrderBy(Function(g) g.Level)
                sequence.Add(New Printed With {.Band = b, .Row = rows(rows.Count - 1), .Repeats = New List(Of Printed)(open)})
                For Each p In opened.Where(Function(h) h.Band.Level = b.Level).ToList()
                    open.Remove(p)
                    opened.Remove(p)
                Next
            Next
            For Each p In opened
                open.Remove(p)
            Next
        End Sub

        ''' <summary>The rows of a report's DataSource/DataMember (a detail report without its own source takes its
        ''' member from the report's). No source or no rows gives one pass without data.</summary>
        Private Shared Function DataRows(owner As XtraReportBase) As List(Of DataRow)
            Dim source = owner.DataSource
            Dim c As XRControl = owner.Parent
            While source Is Nothing AndAlso owner.DataMember <> "" AndAlso c IsNot Nothing
                If TypeOf c Is XtraReportBase Then source = DirectCast(c, XtraReportBase).DataSource
                c = c.Parent
            End While
            Dim table = TryCast(source, DataTable)
            Dim data = TryCast(source, DataSet)
            If data IsNot Nothing Then
                If data.Tables.Contains(owner.DataMember) Then
                    table = data.Tables(owner.DataMember)
                ElseIf owner.DataMember = "" AndAlso data.Tables.Count > 0 Then
                    table = data.Tables(0)
                End If
            End If
            Dim rows As New List(Of DataRow)
            If table IsNot Nothing Then rows.AddRange(table.Rows.Cast(Of DataRow)().Where(Function(r) r.RowState <> DataRowState.Deleted))
            If rows.Count = 0 Then rows.Add(Nothing)
            Return rows
        End Function

        Private Sub NewPage(repeats As List(Of Printed))
            _page = New Page With {.Width = _report.PageWidth, .Height = _report.PageHeight, .Watermark = _watermark}
            _pages.Add(_page)
            Dim topHeight As Single = _report.Margins.Top
            Dim bottomHeight As Single = _report.Margins.Bottom
            For Each b In _report.Bands.OfType(Of TopMarginBand)()
                topHeight = b.HeightF
                Put(Render(b, Nothing).Items, 0)
            Next
            For Each b In _report.Bands.OfType(Of BottomMarginBand)()
                bottomHeight = b.HeightF
                Put(Render(b, Nothing).Items, _page.Height - bottomHeight)
            Next
            _y = topHeight
            _bottom = _page.Height - bottomHeight
            For Each b In _report.Bands.OfType(Of PageHeaderBand)()
                Dim r = Render(b, Nothing)
                Put(r.Items, _y)
                _y += r.Height
            Next
            For Each p In repeats
                Dim r = Render(p.Band, p.Row)
                Put(r.Items, _y)
                _y += r.Height
            Next
            _top = _y
        End Sub

        ''' <summary>Puts a band at the next free position, on a new page when it is a footer that breaks the page
        ''' before it. A band that doesn't fit in what is left of the page is cut between its controls: those that
        ''' don't fit go on over the next page, under its page header and repeated group headers.</summary>
        Private Sub Place(p As Printed)
            If Not p.Band.Visible Then Return
            Dim r = Render(p.Band, p.Row)
            Dim footer = TryCast(p.Band, GroupFooterBand)
            If footer IsNot Nothing AndAlso footer.PageBreak = PageBreak.BeforeBand AndAlso _y > _top Then NewPage(p.Repeats)
            Dim offset As Single = 0
            Dim pending = r.Items.ToList()
            Do While r.Height - offset > _bottom - _y
                Dim cut = offset + _bottom - _y
                Dim crossing = pending.Where(Function(i) i.Bounds.Top < cut AndAlso i.Bounds.Bottom > cut).ToList()
                If crossing.Count > 0 Then cut = Math.Min(cut, crossing.Min(Function(i) i.Bounds.Top))
                If cut <= offset Then
                    ' Nothing fits here: start on a new page; on a page of its own, a control taller than the page
                    ' is printed all the same.
                    If _y > _top Then
                        NewPage(p.Repeats)
                        Continue Do
                    End If
                    cut = If(crossing.Count > 0, crossing.Max(Function(i) i.Bounds.Bottom), r.Height)
                End If
                Dim part = pending.Where(Function(i) i.Bounds.Top < cut).ToList()
                pending = pending.Except(part).ToList()
                Put(part, _y - offset)
                NewPage(p.Repeats)
                offset = cut
            Loop
            Put(pending, _y - offset)
            _y += r.Height - offset
        End Sub

        Private Sub Put(items As IEnumerable(Of PageItem), dy As Single)
            For Each i In items.ToList()
                i.Bounds.Offset(_report.Margins.Left, dy)
                _page.Items.Add(i)
            Next
        End Sub

        ''' <summary>The vertical spans of a band's table rows and controls (X from, Y to): hidden, printed, and grown
        ''' (Z: height added at the bottom of the span).</summary>
        Private Class Spans
            Friend ReadOnly Hidden As New List(Of PointF)
            Friend ReadOnly Shown As New List(Of PointF)
            Friend ReadOnly Grown As New List(Of Tuple(Of PointF, Single))
        End Class

        ''' <summary>A band's controls as page items, with the bound texts of row (page margins don't grow).</summary>
        Private Function Render(band As Band, row As DataRow) As BandRender
            Return Layout(band.Controls, band.HeightF, row, Not TypeOf band Is TopMarginBand AndAlso Not TypeOf band Is BottomMarginBand)
        End Function

        ''' <summary>The controls of a band or table cell as items placed relative to it, and its height. Hidden table
        ''' rows are left out and their space is closed where nothing else is printed beside them; a label or table
        ''' row whose text needs more height grows, and what lies below it moves down.</summary>
        Private Function Layout(controls As IEnumerable(Of XRControl), height As Single, row As DataRow, grows As Boolean) As BandRender
            Dim r As New BandRender
            Dim spans As New Spans
            For Each c In controls
                AddControl(c, row, r.Items, spans, grows)
            Next
            Dim gaps = Subtract(spans.Hidden, spans.Shown)
            Dim growth = Clusters(spans.Grown)
            Dim moved = Function(y As Single) y - gaps.Sum(Function(g) Math.Max(0, Math.Min(g.Y, y) - g.X)) + growth.Where(Function(g) g.X <= y).Sum(Function(g) g.Y)
            For Each i In r.Items
                i.Bounds.Y = moved(i.Bounds.Y)
            Next
            r.Height = moved(height)
            Return r
        End Function

        ''' <summary>Adds the items of control c and records the vertical spans of its rows or of itself.</summary>
        Private Sub AddControl(c As XRControl, row As DataRow, items As List(Of PageItem), spans As Spans, grows As Boolean)
            If Not c.Visible Then Return
            Dim rect As New RectangleF(c.LeftF, c.TopF, c.WidthF, c.HeightF)
            Dim table = TryCast(c, XRTable)
            If table IsNot Nothing Then
                Dim y = rect.Y
                For Each tr In table.Rows
                    Dim h = tr.HeightF
                    If Not tr.Visible Then
                        spans.Hidden.Add(New PointF(y, y + h))
                        y += h
                        Continue For
                    End If
                    spans.Shown.Add(New PointF(y, y + h))
                    Dim x = rect.X
                    Dim total = tr.Cells.Sum(Function(cell) cell.Weight)
                    Dim cells As New List(Of Tuple(Of PageItem, BandRender))
                    For Each cell In tr.Cells
                        Dim w = CSng(rect.Width * cell.Weight / If(total > 0, total, 1))
                        If cell.Visible Then
                            ' A cell that holds controls shows them instead of its own text.
                            Dim text = TextItem(cell, New RectangleF(x, y, w, h), row)
                            If cell.Controls.Count > 0 Then text.Text = ""
                            cells.Add(Tuple.Create(text, Layout(cell.Controls, h, row, grows)))
                        End If
                        x += w
                    Next
                    Dim needed = If(cells.Count = 0, h, cells.Max(Function(t) Math.Max(t.Item2.Height, If(grows, PageGeometry.NeededHeight(t.Item1), 0))))
                    For Each t In cells
                        items.Add(t.Item1)
                        For Each i In t.Item2.Items
                            i.Bounds.Offset(t.Item1.Bounds.X, y)
                            items.Add(i)
                        Next
                        If needed > h Then t.Item1.Bounds.Height = needed
                    Next
                    If needed > h Then spans.Grown.Add(Tuple.Create(New PointF(y, y + h), needed - h))
                    y += h
                Next
                Return
            End If
            spans.Shown.Add(New PointF(rect.Top, rect.Bottom))
            Dim item As PageItem
            If TypeOf c Is XRLabel Then
                item = TextItem(DirectCast(c, XRLabel), rect, row)
                Dim needed = PageGeometry.NeededHeight(item)
                If grows AndAlso needed > rect.Height Then
                    item.Bounds.Height = needed
                    spans.Grown.Add(Tuple.Create(New PointF(rect.Top, rect.Bottom), needed - rect.Height))
                End If
                items.Add(item)
                Return
            ElseIf TypeOf c Is XRLine Then
                Dim line = DirectCast(c, XRLine)
                item = New PageItem With {.Kind = ItemKind.Line, .LineDirection = line.LineDirection, .LineWidth = line.LineWidth}
            ElseIf TypeOf c Is XRPictureBox Then
                Dim picture = DirectCast(c, XRPictureBox)
                item = New PageItem With {.Kind = ItemKind.Picture, .Image = picture.Image, .Sizing = picture.Sizing}
            ElseIf TypeOf c Is XRBarCode Then
                Dim qr = TryCast(DirectCast(c, XRBarCode).Symbology, BarCode.QRCodeGenerator)
                item = New PageItem With {.Kind = ItemKind.QRCode, .Padding = c.Padding}
                If qr IsNot Nothing AndAlso c.Text <> "" Then item.Modules = qr.Encode(c.Text)
            Else
                Return
            End If
            Describe(item, c, rect)
            items.Add(item)
        End Sub

        ''' <summary>Grown spans that overlap act together: the space added under them (X at the lowest bottom,
        ''' Y the height added) is what the one reaching lowest needs below that bottom.</summary>
        Private Shared Function Clusters(grown As List(Of Tuple(Of PointF, Single))) As List(Of PointF)
            Dim result As New List(Of PointF)
            Dim open = False
            Dim bottom, reach As Single
            For Each g In grown.OrderBy(Function(t) t.Item1.X)
                If open AndAlso g.Item1.X >= bottom Then
                    result.Add(New PointF(bottom, reach - bottom))
                    open = False
                End If
                If open Then
                    bottom = Math.Max(bottom, g.Item1.Y)
                    reach = Math.Max(reach, g.Item1.Y + g.Item2)
                Else
                    bottom = g.Item1.Y
                    reach = g.Item1.Y + g.Item2
                    open = True
                End If
            Next
            If open Then result.Add(New PointF(bottom, reach - bottom))
            Return result
        End Function

        Private Shared Function TextItem(c As XRLabel, rect As RectangleF, row As DataRow) As PageItem
            Dim binding = c.DataBindings.FirstOrDefault(Function(b) b.PropertyName = "Text")
            Dim item As New PageItem With {.Kind = ItemKind.Text, .Text = If(binding IsNot Nothing, binding.Format(row), c.Text),
                .Font = c.Font, .Alignment = c.TextAlignment, .Padding = c.Padding, .WordWrap = c.WordWrap, .Multiline = c.Multiline}
            Describe(item, c, rect)
            Return item
        End Function

        Private Shared Sub Describe(item As PageItem, c As XRControl, rect As RectangleF)
            item.Control = c
            item.Bounds = rect
            item.ForeColor = c.ForeColor
            item.Borders = c.Borders
            item.BorderWidth = c.BorderWidth
            item.BorderColor = c.BorderColor
            item.BorderDashStyle = c.BorderDashStyle
        End Sub

        ''' <summary>The parts of the spans in minus that no span in keep covers, merged.</summary>
        Private Shared Function Subtract(minus As List(Of PointF), keep As List(Of PointF)) As List(Of PointF)
            Dim result As New List(Of PointF)
            For Each span In minus
                Dim pieces As New List(Of PointF) From {span}
                For Each k In keep
                    pieces = pieces.SelectMany(Function(p) As IEnumerable(Of PointF)
                                                   If k.Y <= p.X OrElse k.X >= p.Y Then Return {p}
                                                   Return {New PointF(p.X, Math.Max(p.X, k.X)), New PointF(Math.Min(p.Y, k.Y), p.Y)}.Where(Function(q) q.Y > q.X)
                                               End Function).ToList()
                Next
                result.AddRange(pieces)
            Next
            ' Merge overlapping pieces so that no space is closed twice.
            Dim merged As New List(Of PointF)
            For Each p In result.OrderBy(Function(q) q.X)
                If merged.Count > 0 AndAlso p.X <= merged(merged.Count - 1).Y Then
                    merged(merged.Count - 1) = New PointF(merged(merged.Count - 1).X, Math.Max(merged(merged.Count - 1).Y, p.Y))
                Else
                    merged.Add(p)
                End If
            Next
            Return merged
        End Function

        ''' <summary>Raises PrintOnPage for each printed control on each page, the page count being final. A handler
        ''' sees the text printed there; the text and visibility it leaves are what that page shows. The controls
        ''' keep their own texts afterwards.</summary>
        Friend Shared Sub RaisePrintOnPage(pages As List(Of Page))
            Dim own As New Dictionary(Of XRControl, String)
            For index = 0 To pages.Count - 1
                For Each item In pages(index).Items
                    Dim c = item.Control
                    If Not own.ContainsKey(c) Then own(c) = c.Text
                    If TypeOf c Is XRPageInfo Then item.Text = String.Format("{0} / {1}", index + 1, pages.Count)
                    If item.Kind = ItemKind.Text Then c.Text = item.Text
                    c.OnPrintOnPage(New PrintOnPageEventArgs(index, pages.Count))
                    If item.Kind = ItemKind.Text Then item.Text = c.Text
                Next
                For Each item In pages(index).Items
                    item.Visible = item.Control.Visible
                Next
            Next
            For Each pair In own
                pair.Key.Text = pair.Value
            Next
        End Sub

    End Class

End Namespace
