' Stand-in for the DevExpress report library (DevExpress.XtraReports.UI), which can't be had here: the report, its
' bands and controls as the designer code builds them, holding their properties. CreateDocument lays the pages out
' (XtraReports.Layout.vb), the renderers draw them (XtraPrinting.Render.vb). Only the members the programs use
' (README, "Stand-ins").
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Data
Imports System.Drawing
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports

    Public Enum ScriptLanguage
        VisualBasic
    End Enum

End Namespace

Namespace DevExpress.XtraReports.UI

    Public Enum LineDirection
        Horizontal
        Vertical
        Slant
        BackSlant
    End Enum

    Public Enum PageBreak
        None
        BeforeBand
    End Enum

    <Flags>
    Public Enum VerticalAnchorStyles
        None = 0
        Top = 1
        Bottom = 2
        Both = 3
    End Enum

    ''' <summary>Which of a control's own style values win over a style sheet; stored only (no style sheets).</summary>
    Public Class StylePriority
        Public Property UseFont As Boolean = True
        Public Property UseTextAlignment As Boolean = True
        Public Property UseForeColor As Boolean = True
        Public Property UseBorderWidth As Boolean = True
        Public Property UseBorders As Boolean = True
        Public Property UseBorderColor As Boolean = True
        Public Property UsePadding As Boolean = True
        Public Property UseBorderDashStyle As Boolean = True
    End Class

    Public Class PrintOnPageEventArgs
        Inherits EventArgs

        Public ReadOnly Property PageIndex As Integer
        Public ReadOnly Property PageCount As Integer

        Friend Sub New(pageIndex As Integer, pageCount As Integer)
            Me.PageIndex = pageIndex
            Me.PageCount = pageCount
        End Sub
    End Class

    Public Class PreviewMouseEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>Binds a property (here Text) to a column, "TABLE.COLUMN", of the current data row.</summary>
    Public Class XRBinding
        Friend ReadOnly PropertyName As String
        Friend ReadOnly DataMember As String
        Friend ReadOnly FormatString As String

        Public Sub New(propertyName As String, dataSource As Object, dataMember As String)
            Me.New(propertyName, dataSource, dataMember, "")
        End Sub

        Public Sub New(propertyName As String, dataSource As Object, dataMember As String, formatString As String)
            Me.PropertyName = propertyName
            Me.DataMember = dataMember
            Me.FormatString = formatString
        End Sub

        ''' <summary>The bound value of row as text; no row gives "".</summary>
        Friend Function Format(row As DataRow) As String
            If row Is Nothing Then Return ""
            Dim column = DataMember.Substring(DataMember.LastIndexOf("."c) + 1)
            If Not row.Table.Columns.Contains(column) OrElse IsDBNull(row(column)) Then Return ""
            If String.IsNullOrEmpty(FormatString) Then Return CStr(row(column))
            Return String.Format(FormatString, row(column))
        End Function
    End Class

    Public Class XRBindingCollection
        Inherits List(Of XRBinding)
    End Class

    ''' <summary>A summary set on a cell; with no summary function chosen it shows the bound value, as here.</summary>
    Public Class XRSummary
        Public Property FormatString As String = ""
    End Class

    Public Class XRWatermark
        Public Property Text As String = ""
        Public Property Font As Font = New Font("Verdana", 36)
        Public Property TextTransparency As Integer = 50
        Public Property Image As Image
        Public Property ImageViewMode As Global.DevExpress.XtraPrinting.Drawing.ImageViewMode = Global.DevExpress.XtraPrinting.Drawing.ImageViewMode.Stretch
        Public Property ImageTransparency As Integer
    End Class

    ''' <summary>Child controls, rows, cells or bands: what is added gets its owner as parent.</summary>
    Public Class XRCollection(Of T As XRControl)
        Inherits Collection(Of T)

        Private ReadOnly _owner As XRControl

        Friend Sub New(owner As XRControl)
            _owner = owner
        End Sub

        Public Sub AddRange(items As T())
            For Each element In items
                Add(element)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            item.Parent = _owner
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class XRControlCollection
        Inherits XRCollection(Of XRControl)

        Friend Sub New(owner As XRControl)
            MyBase.New(owner)
        End Sub
    End Class

    ''' <summary>
    ''' Base of every report element. Font, colours, borders, padding and alignment not set on a control come from
    ''' its parent (band, row, table, report), as in the designer.
    ''' </summary>
    Public Class XRControl
        Inherits Component

        Private _font As Font
        Private _foreColor As Color?
        Private _borderColor As Color?
        Private _borders As BorderSide?
        Private _borderWidth As Single?
        Private _borderDashStyle As BorderDashStyle?
        Private _padding As PaddingInfo?
        Private _textAlignment As TextAlignment?
        Private _controls As XRControlCollection

        Friend Parent As XRControl
        Friend _left, _top, _width, _height As Single

        Public Event PrintOnPage(sender As Object, e As PrintOnPageEventArgs)
        Public Event PreviewClick(sender As Object, e As PreviewMouseEventArgs)

        Public Property Name As String = ""
        Public Overridable Property Text As String = ""
        Public Property Visible As Boolean = True
        Public ReadOnly Property StylePriority As New StylePriority
        Public ReadOnly Property DataBindings As New XRBindingCollection

        Public ReadOnly Property Controls As XRControlCollection
            Get
                If _controls Is Nothing Then _controls = New XRControlCollection(Me)
                Return _controls
            End Get
        End Property

        Public Property LocationFloat As PointFloat
            Get
                Return New PointFloat(LeftF, TopF)
            End Get
            Set(value As PointFloat)
                LeftF = value.X
                TopF = value.Y
            End Set
        End Property

        Public Property SizeF As SizeF
            Get
                Return New SizeF(WidthF, HeightF)
            End Get
            Set(value As SizeF)
                WidthF = value.Width
                HeightF = value.Height
            End Set
        End Property

        Public Property LeftF As Single
            Get
                Return _left
            End Get
            Set(value As Single)
                _left = value
            End Set
        End Property

        Public Property TopF As Single
            Get
                Return _top
            End Get
            Set(value As Single)
                _top = value
            End Set
        End Property

        Public Overridable Property WidthF As Single
            Get
                Return _width
            End Get
            Set(value As Single)
                _width = value
            End Set
        End Property

        Public Overridable Property HeightF As Single
            Get
                Return _height
            End Get
            Set(value As Single)
                _height = value
            End Set
        End Property

        Public Property Font As Font
            Get
                Return If(_font, If(Parent IsNot Nothing, Parent.Font, New Font("Times New Roman", 9.75F)))
            End Get
            Set(value As Font)
                _font = value
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return If(_foreColor, If(Parent IsNot Nothing, Parent.ForeColor, Color.Black))
            End Get
            Set(value As Color)
                _foreColor = value
            End Set
        End Property

        Public Property BorderColor As Color
            Get
                Return If(_borderColor, If(Parent IsNot Nothing, Parent.BorderColor, Color.Black))
            End Get
            Set(value As Color)
                _borderColor = value
            End Set
        End Property

        Public Property Borders As BorderSide
            Get
                Return If(_borders, If(Parent IsNot Nothing, Parent.Borders, BorderSide.None))
            End Get
            Set(value As BorderSide)
                _borders = value
            End Set
        End Property

        ''' <summary>Border width in pixels (1/96 inch).</summary>
        Public Property BorderWidth As Single
            Get
                Return If(_borderWidth, If(Parent IsNot Nothing, Parent.BorderWidth, 1.0F))
            End Get
            Set(value As Single)
                _borderWidth = value
            End Set
        End Property

        Public Property BorderDashStyle As BorderDashStyle
            Get
                Return If(_borderDashStyle, If(Parent IsNot Nothing, Parent.BorderDashStyle, BorderDashStyle.Solid))
            End Get
            Set(value As BorderDashStyle)
                _borderDashStyle = value
            End Set
        End Property

        Public Property Padding As PaddingInfo
            Get
                Return If(_padding, If(Parent IsNot Nothing, Parent.Padding, New PaddingInfo(0, 0, 0, 0)))
            End Get
            Set(value As PaddingInfo)
                _padding = value
            End Set
        End Property

        Public Property TextAlignment As TextAlignment
            Get
                Return If(_textAlignment, If(Parent IsNot Nothing, Parent.TextAlignment, TextAlignment.TopLeft))
            End Get
            Set(value As TextAlignment)
                _textAlignment = value
            End Set
        End Property

        ''' <summary>The report this control belongs to.</summary>
        Friend ReadOnly Property Report As XtraReport
            Get
                Dim c As XRControl = Me
                While c IsNot Nothing AndAlso Not TypeOf c Is XtraReport
                    c = c.Parent
                End While
                Return DirectCast(c, XtraReport)
            End Get
        End Property

        Friend Sub OnPrintOnPage(e As PrintOnPageEventArgs)
            RaiseEvent PrintOnPage(Me, e)
        End Sub

        Friend Sub OnPreviewClick(e As PreviewMouseEventArgs)
            RaiseEvent PreviewClick(Me, e)
        End Sub
    End Class

    Public Class XRLabel
        Inherits XRControl

        Public Property Multiline As Boolean
        Public Property WordWrap As Boolean = True
        Public Property AutoWidth As Boolean
        Public Property Summary As XRSummary
    End Class

    ''' <summary>Shows "page / pages" of the printed page.</summary>
    Public Class XRPageInfo
        Inherits XRLabel
    End Class

    Public Class XRTableCell
        Inherits XRLabel

        Public Property Weight As Double = 1
    End Class

    Public Class XRLine
        Inherits XRControl

        Public Property LineDirection As LineDirection = LineDirection.Horizontal
        Public Property LineWidth As Integer = 1
        Public Property AnchorVertical As VerticalAnchorStyles
    End Class

    Public Class XRPictureBox
        Inherits XRControl

        Public Property Image As Image
        Public Property Sizing As ImageSizeMode = ImageSizeMode.StretchImage
    End Class

    Public Class XRBarCode
        Inherits XRControl

        Public Property Symbology As Global.DevExpress.XtraPrinting.BarCode.BarCodeGeneratorBase
        Public Property AutoModule As Boolean
        Public Property ShowText As Boolean = True
        Public Property Alignment As TextAlignment
    End Class

    Public Class XRTableCellCollection
        Inherits XRCollection(Of XRTableCell)

        Friend Sub New(row As XRTableRow)
            MyBase.New(row)
        End Sub
    End Class

    ''' <summary>A table row; rows share the table's height as its designer code gives it by Weight (a height the
    ''' program sets later leaves the rows as they are), cells share its width by Weight.</summary>
    Public Class XRTableRow
        Inherits XRControl

        Public ReadOnly Property Cells As XRTableCellCollection
        Public Property Weight As Double = 1

        Public Sub New()
            Cells = New XRTableCellCollection(Me)
        End Sub

        Private ReadOnly Property Table As XRTable
            Get
                Return TryCast(Parent, XRTable)
            End Get
        End Property

        Public Overrides Property HeightF As Single
            Get
                If Table Is Nothing Then Return _height
                Return CSng(Table.RowsHeight * Weight / Table.TotalWeight)
            End Get
            Set(value As Single)
                If Table Is Nothing Then
                    _height = value
                Else
                    Table.SetRowHeight(Me, value)
                End If
            End Set
        End Property
    End Class

    Public Class XRTableRowCollection
        Inherits XRCollection(Of XRTableRow)

        Friend Sub New(table As XRTable)
            MyBase.New(table)
        End Sub
    End Class

    Public Class XRTable
        Inherits XRControl
        Implements ISupportInitialize

        Public ReadOnly Property Rows As XRTableRowCollection
        Private _rowsHeight As Single?

        Public Sub New()
            Rows = New XRTableRowCollection(Me)
        End Sub

        ''' <summary>The height the rows share: the table's, as it is when its designer code ends (EndInit).</summary>
        Friend ReadOnly Property RowsHeight As Single
            Get
                Return If(_rowsHeight, HeightF)
            End Get
        End Property

        Friend ReadOnly Property TotalWeight As Double
            Get
                Dim t As Double = 0
                For Each r In Rows
                    t += r.Weight
                Next
                Return If(t > 0, t, 1)
            End Get
        End Property

        ''' <summary>Gives one row a new height; the other rows keep theirs and the table grows or shrinks.</summary>
        Friend Sub SetRowHeight(row As XRTableRow, value As Single)
            Dim heights = Rows.Select(Function(r) If(r Is row, value, r.HeightF)).ToList()
            For i = 0 To Rows.Count - 1
                Rows(i).Weight = heights(i)
            Next
            _height = heights.Sum()
            If _rowsHeight.HasValue Then _rowsHeight = _height
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _rowsHeight = HeightF
        End Sub
    End Class

    Public Class Band
        Inherits XRControl

        Public Property Level As Integer
    End Class

    Public Class BandCollection
        Inherits XRCollection(Of Band)

        Friend Sub New(owner As XRControl)
            MyBase.New(owner)
        End Sub
    End Class

    Public Class TopMarginBand
        Inherits Band
    End Class

    Public Class BottomMarginBand
        Inherits Band
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class PageHeaderBand
        Inherits Band
    End Class

    Public Class DetailBand
        Inherits Band
    End Class

    ''' <summary>Printed once before the rows of its report; with RepeatEveryPage again at the top of each further
    ''' page until the group ends.</summary>
    Public Class GroupHeaderBand
        Inherits Band

        Public Property RepeatEveryPage As Boolean
    End Class

    Public Class GroupFooterBand
        Inherits Band

        Public Property PageBreak As PageBreak
    End Class

    ''' <summary>Bands printed for the rows of a data source: the report itself or a detail report inside it.</summary>
    Public Class XtraReportBase
        Inherits Band

        Private _dataSource As Object
        Private _dataMember As String = ""

        Public ReadOnly Property Bands As BandCollection

        ''' <summary>New data makes the report's document out of date: export and print then create it again.</summary>
        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                If Report IsNot Nothing Then Report.Outdated = True
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return _dataMember
            End Get
            Set(value As String)
                _dataMember = value
                If Report IsNot Nothing Then Report.Outdated = True
            End Set
        End Property

        Public Sub New()
            Bands = New BandCollection(Me)
        End Sub
    End Class

    ''' <summary>Prints its own bands for each row of its own DataSource/DataMember after each row of its parent.</summary>
    Public Class DetailReportBand
        Inherits XtraReportBase
    End Class

    Public Class XtraReport
        Inherits XtraReportBase
        Implements ISupportInitialize

        Private ReadOnly _printingSystem As New PrintingSystemBase
        Friend Outdated As Boolean

        Public Property Margins As New System.Drawing.Printing.Margins(100, 100, 100, 100)
        Public Property PageWidth As Integer = 850
        Public Property PageHeight As Integer = 1100
        Public Property PaperKind As System.Drawing.Printing.PaperKind = System.Drawing.Printing.PaperKind.Letter
        Public Property Landscape As Boolean
        Public Property ScriptLanguage As ScriptLanguage
        Public Property Version As String = ""
        Public Property ShowPreviewMarginLines As Boolean
        Public ReadOnly Property Watermark As New XRWatermark

        ''' <summary>The pages of the last created document.</summary>
        Public ReadOnly Property Pages As PageList
            Get
                Return _printingSystem.Pages
            End Get
        End Property

        Public ReadOnly Property PrintingSystem As PrintingSystemBase
            Get
                Return _printingSystem
            End Get
        End Property

        ''' <summary>Lays the pages out from the current bands, controls and data, then raises PrintOnPage for each
        ''' printed control on each page; what the handlers leave is what the pages show.</summary>
        Public Sub CreateDocument()
            Outdated = False
            Dim pages = New DocumentBuilder(Me).Build()
            _printingSystem.SetPages(pages)
            DocumentBuilder.RaisePrintOnPage(pages)
            _printingSystem.SetPages(pages)
        End Sub

        Private Sub EnsureDocument()
            If Pages.Count = 0 OrElse Outdated Then CreateDocument()
        End Sub

        ''' <summary>Writes the pages as a PDF file.</summary>
        Public Sub ExportToPdf(path As String)
            EnsureDocument()
            PdfRenderer.Export(Pages.Items, path)
        End Sub

        ''' <summary>Prints the pages on the named printer (the default printer when that one isn't installed).</summary>
        Public Sub Print(printerName As String)
            EnsureDocument()
            GdiRenderer.Print(Pages.Items, printerName, Landscape)
        End Sub

        ''' <summary>There is no separate preview window to close.</summary>
        Public Sub ClosePreview()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
