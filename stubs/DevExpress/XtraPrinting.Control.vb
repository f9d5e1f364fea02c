' Part of the DevExpress report stand-in (README, "Stand-ins"): the preview control. It shows the pages of the
' document it is given as scrollable page images and raises a control's PreviewClick when it is clicked.
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.XtraReports.UI

Namespace DevExpress.XtraPrinting.Control

    ''' <summary>
    ''' Imitates DevExpress's PrintControl without its toolbar or zoom. It stacks the
    ''' PrintingSystem's pages one under another at screen resolution and draws them through
    ''' GdiRenderer. On a click it raises PreviewClick of the topmost visible item under the
    ''' pointer, preferring a label that is not a table cell.
    ''' </summary>
    Public Class PrintControl
        Inherits ScrollableControl

        Private Const Gap As Integer = 12
        Private _printingSystem As PrintingSystemBase

        Public Property IsMetric As Boolean
        Public Property TooltipFont As Font

        Public Sub New()
            AutoScroll = True
            DoubleBuffered = True
            ResizeRedraw = True
        End Sub

        Public Property PrintingSystem As PrintingSystemBase
            Get
                Return _printingSystem
            End Get
            Set(value As PrintingSystemBase)
                If _printingSystem IsNot Nothing Then RemoveHandler _printingSystem.DocumentChanged, AddressOf OnDocumentChanged
                _printingSystem = value
                If value IsNot Nothing Then AddHandler value.DocumentChanged, AddressOf OnDocumentChanged
                OnDocumentChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Private ReadOnly Property Pages As List(Of Page)
            Get
                Return If(_printingSystem Is Nothing, New List(Of Page), _printingSystem.Pages.Items)
            End Get
        End Property

        ''' <summary>Pixels per report unit (1/100 inch) at the screen resolution.</summary>
        Private ReadOnly Property PixelsPerUnit As Single
            Get
                Using g = CreateGraphics()
                    Return g.DpiX / 100.0F
                End Using
            End Get
        End Property

        ''' <summary>The pages' places in the scrolled area, one under the other.</summary>
        Private Function PageRects() As List(Of RectangleF)
            Dim k = PixelsPerUnit
            Dim result As New List(Of RectangleF)
            Dim y As Single = Gap
            For Each p In Pages
                result.Add(New RectangleF(Gap, y, p.Width * k, p.Height * k))
                y += p.Height * k + Gap
            Next
            Return result
        End Function

        Private Sub OnDocumentChanged(sender As Object, e As EventArgs)
            Dim rects = PageRects()
            AutoScrollMinSize = If(rects.Count = 0, Size.Empty, New Size(CInt(rects.Max(Function(r) r.Right)) + Gap, CInt(rects.Last().Bottom) + Gap))
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            g.TranslateTransform(AutoScrollPosition.X, AutoScrollPosition.Y)
            Dim rects = PageRects()
            For i = 0 To rects.Count - 1
                g.FillRectangle(Brushes.White, rects(i))
                g.DrawRectangle(Pens.Gray, rects(i).X, rects(i).Y, rects(i).Width, rects(i).Height)
                Dim state = g.Save()
                g.SetClip(rects(i))
                g.TranslateTransform(rects(i).X, rects(i).Y)
                g.ScaleTransform(PixelsPerUnit, PixelsPerUnit)
                GdiRenderer.DrawPage(g, Pages(i))
                g.Restore(state)
            Next
        End Sub

        ''' <summary>A click on a printed control raises that control's PreviewClick.</summary>
        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            Dim k = PixelsPerUnit
            Dim rects = PageRects()
            Dim point As New PointF(e.X - AutoScrollPosition.X, e.Y - AutoScrollPosition.Y)
            For i = 0 To rects.Count - 1
                If Not rects(i).Contains(point) Then Continue For
                Dim at As New PointF((point.X - rects(i).X) / k, (point.Y - rects(i).Y) / k)
                Dim hit = Pages(i).Items.LastOrDefault(Function(item) item.Visible AndAlso item.Bounds.Contains(at) AndAlso TypeOf item.Control Is XRLabel AndAlso Not TypeOf item.Control Is XRTableCell)
                If hit Is Nothing Then hit = Pages(i).Items.LastOrDefault(Function(item) item.Visible AndAlso item.Bounds.Contains(at))
                If hit IsNot Nothing Then hit.Control.OnPreviewClick(New PreviewMouseEventArgs)
            Next
        End Sub

    End Class

End Namespace
