' Stand-in for the DevExpress libraries, which can't be had here: DevExpress.XtraGrid (and .Columns, .Views.Base,
' .Views.Grid). GridControl shows the DataTable bound to it in a WinForms DataGridView, through a DataView that
' holds the rows as shown: sorted as the view's SortInfo says, then as the table's DefaultView, and filtered by
' ActiveFilterString, the find panel and the auto filter row. Row handles are indexes of the rows as shown.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid

    Public Enum ColumnSortMode
        [Default]
        Value
    End Enum

    Public Class GridSummaryItem
    End Class

    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem
        Public Sub New(ByVal summaryType As DevExpress.Data.SummaryItemType, ByVal fieldName As String, ByVal displayFormat As String)
            Me.SummaryType = summaryType
            Me.FieldName = fieldName
            Me.DisplayFormat = displayFormat
        End Sub
        Public ReadOnly Property SummaryType As DevExpress.Data.SummaryItemType
        Public ReadOnly Property FieldName As String
        Public ReadOnly Property DisplayFormat As String
    End Class

    Public Class GridColumnSummaryItemCollection
        Inherits List(Of GridSummaryItem)
    End Class

    ' The grid control: a find panel and an auto filter row (both hidden until asked for) above a DataGridView.
    Public Class GridControl
        Inherits Control
        Implements ISupportInitialize

        Private Source As Object
        Friend ReadOnly Table As New DataGridView With {.Dock = DockStyle.Fill, .AutoGenerateColumns = False, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False, .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .MultiSelect = False}
        Friend ReadOnly FilterRow As New Panel With {.Dock = DockStyle.Top, .Height = 22, .Visible = False}
        Friend ReadOnly FindPanel As New Panel With {.Dock = DockStyle.Top, .Height = 28, .Visible = False}
        Friend ReadOnly FindBox As New TextBox With {.Location = New Point(4, 4), .Width = 300}

        Public Sub New()
            FindPanel.Controls.Add(FindBox)
            Controls.Add(Table)
            Controls.Add(FilterRow)
            Controls.Add(FindPanel)
        End Sub

        Public Property MainView As BaseView
        Public ReadOnly Property RepositoryItems As New RepositoryItemCollection
        Public ReadOnly Property ViewCollection As New ViewCollection

        Public Property DataSource As Object
            Get
                Return Source
            End Get
            Set(ByVal value As Object)
                Source = value
                Dim View = TryCast(MainView, GridView)
                ' Only a DataTable is shown in this stub: any other source binds as Nothing and
                ' leaves the grid empty. The source binds only when DataSource is set, so MainView
                ' has to be a GridView by then. DevExpress grids accept any list source and also
                ' bind a main view that is assigned later.
                If View IsNot Nothing Then View.Bind(TryCast(value, DataTable))
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Columns

    Public Enum AutoFilterCondition
        [Default]
        Contains
    End Enum

    Public Class OptionsColumn
        Public Property FixedWidth As Boolean
        Public Property [ReadOnly] As Boolean
        Public Property AllowEdit As Boolean = True
        Public Property AllowSort As DevExpress.Utils.DefaultBoolean
    End Class

    Public Class OptionsColumnFilter
        Public Property AutoFilterCondition As AutoFilterCondition
    End Class

    Public Class GridColumn
        Inherits Component

        Public Property Name As String
        Public Property Caption As String = ""
        Public Property FieldName As String = ""
        ''' <summary>
        ''' Visible and VisibleIndex are independent here: a column is shown only when Visible is
        ''' True, and it is ordered by VisibleIndex. In DevExpress, setting one updates the other,
        ''' and a VisibleIndex of -1 means hidden.
        ''' </summary>
        Public Property Visible As Boolean
        Public Property VisibleIndex As Integer = -1
        Public Property Width As Integer = 75
        Public Property MinWidth As Integer = 20
        Public Property ColumnEdit As RepositoryItem
        Public Property SortMode As ColumnSortMode
        Public ReadOnly Property OptionsColumn As New OptionsColumn
        Public ReadOnly Property OptionsFilter As New OptionsColumnFilter
        Public ReadOnly Property Summary As New GridColumnSummaryItemCollection
        Public ReadOnly Property AppearanceCell As New DevExpress.Utils.AppearanceObjectEx
        Public ReadOnly Property DisplayFormat As New DevExpress.Utils.FormatInfo
    End Class

    Public Class GridColumnCollection
        Inherits List(Of GridColumn)

        ' The column bound to this field, or Nothing.
        Default Public Overloads ReadOnly Property Item(ByVal fieldName As String) As GridColumn
            Get
                Return Find(Function(c) String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

    Public Class GridColumnSortInfo
        Public Sub New(ByVal column As GridColumn, ByVal sortOrder As DevExpress.Data.ColumnSortOrder)
            Me.Column = column
            Me.SortOrder = sortOrder
        End Sub
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property SortOrder As DevExpress.Data.ColumnSortOrder
    End Class

    Public Class GridColumnSortInfoCollection
        Inherits List(Of GridColumnSortInfo)
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Base

    Public Class BaseView
        Inherits Component
    End Class

    Public Class ViewCollection
        Inherits List(Of BaseView)
    End Class

    Public Class CellValueChangedEventArgs
        Inherits EventArgs
        Public Sub New(ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal value As Object)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.Value = value
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
    End Class

    Public Delegate Sub CellValueChangedEventHandler(ByVal sender As Object, ByVal e As CellValueChangedEventArgs)

    ' The view's filter string; clearing it shows all rows again.
    Public Class ViewFilter
        Private ReadOnly View As GridView
        Friend Sub New(ByVal view As GridView)
            Me.View = view
        End Sub
        Public Sub Clear()
            View.ActiveFilterString = ""
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Class GridOptionsView
        Friend Changed As Action
        Private AutoFilterRow As Boolean
        Public Property RowAutoHeight As Boolean
        ''' <summary>
        ''' ShowFooter, ShowGroupPanel and the columns' Summary items are stored, but no footer or
        ''' group panel is drawn here. DevExpress draws the group panel, and when ShowFooter is on
        ''' it shows the column summaries in the footer.
        ''' </summary>
        Public Property ShowFooter As Boolean
        Public Property ShowGroupPanel As Boolean = True
        Public Property ShowAutoFilterRow As Boolean
            Get
                Return AutoFilterRow
            End Get
            Set(ByVal value As Boolean)
                AutoFilterRow = value
                If Changed IsNot Nothing Then Changed()
            End Set
        End Property
    End Class

    Public Class GridOptionsFilter
        Public Property DefaultFilterEditorView As DevExpress.XtraEditors.FilterEditorViewMode
    End Class

    Public Class GridOptionsNavigation
        Public Property EnterMoveNextColumn As Boolean
    End Class

    Public Class GridViewAppearances
        Public ReadOnly Property HeaderPanel As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property FooterPanel As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property FilterPanel As New DevExpress.Utils.AppearanceObject
    End Class

    Public Class GridViewPrintAppearances
        Public ReadOnly Property HeaderPanel As New DevExpress.Utils.AppearanceObject
    End Class

    Public Class GridView
        Inherits BaseView
        Implements ISupportInitialize

        Private Const NoRow As Integer = Integer.MinValue
        Private Host As GridControl
        Private Data As DataTable
        Private Shown As DataView
        Private Focused As Integer = NoRow
        Private FilterString As String = ""
        Private ReadOnly AutoFilters As New Dictionary(Of GridColumn, TextBox)
        Private Syncing As Boolean
        Private EditStart As Object
        Private FindShown As Boolean

        Public Event CellValueChanged As CellValueChangedEventHandler

        Public Sub New()
            ActiveFilter = New ViewFilter(Me)
            OptionsView.Changed = AddressOf ShowAutoFilter
        End Sub

        Public Property Name As String
        Public Property ColumnPanelRowHeight As Integer
        Public Property RowHeight As Integer
        Public Property CustomizationFormBounds As Rectangle
        Public Property FocusedColumn As GridColumn
        Public ReadOnly Property ActiveFilter As ViewFilter
        Public ReadOnly Property Columns As New GridColumnCollection
        Public ReadOnly Property SortInfo As New GridColumnSortInfoCollection
        Public ReadOnly Property OptionsView As New GridOptionsView
        Public ReadOnly Property OptionsFilter As New GridOptionsFilter
        Public ReadOnly Property OptionsNavigation As New GridOptionsNavigation
        Public ReadOnly Property Appearance As New GridViewAppearances
        Public ReadOnly Property AppearancePrint As New GridViewPrintAppearances

        Public Property GridControl As GridControl
            Get
                Return Host
            End Get
            Set(ByVal value As GridControl)
                Host = value
                AddHandler value.Table.CurrentCellChanged, AddressOf TableFocusChanged
                AddHandler value.Table.CellBeginEdit, Sub(s, e) EditStart = value.Table.Rows(e.RowIndex).Cells(e.ColumnIndex).Value
                AddHandler value.Table.CellEndEdit, AddressOf TableCellEdited
                AddHandler value.Table.CellFormatting, AddressOf FormatCell
                AddHandler value.Table.ColumnWidthChanged, Sub() PlaceAutoFilters()
                AddHandler value.Table.Scroll, Sub() PlaceAutoFilters()
                AddHandler value.FindBox.TextChanged, Sub() ApplyFilter()
            End Set
        End Property

        ' The filter in DevExpress criteria syntax; the simple comparisons the program writes ([COL] = 'x' joined
        ' with and/or) read the same as a DataView RowFilter, so it is applied as it is, at once. It replaces the
        ' auto filter row's conditions, which are part of the view's filter.
        Public Property ActiveFilterString As String
            Get
                Return FilterString
            End Get
            Set(ByVal value As String)
                FilterString = If(value, "")
                For Each Entry In AutoFilters
                    Entry.Value.Text = ""
                Next
                ApplyFilter()
            End Set
        End Property

        Public ReadOnly Property RowCount As Integer
            Get
                Return If(Shown Is Nothing, 0, Shown.Count)
            End Get
        End Property

        ' The index of the focused row as shown, or a negative value when no row is shown.
        Public Property FocusedRowHandle As Integer
            Get
                Return Focused
            End Get
            Set(ByVal value As Integer)
                Focused = value
                FixFocus()
            End Set
        End Property

        Public Function GetRowCellValue(ByVal rowHandle As Integer, ByVal fieldName As String) As Object
            If Shown Is Nothing OrElse rowHandle < 0 OrElse rowHandle >= Shown.Count OrElse Not Data.Columns.Contains(fieldName) Then Return Nothing
            Return Shown(rowHandle)(fieldName)
        End Function

        ' The table row behind a row handle.
        Public Function GetDataRow(ByVal rowHandle As Integer) As DataRow
            If Shown Is Nothing OrElse rowHandle < 0 OrElse rowHandle >= Shown.Count Then Return Nothing
            Return Shown(rowHandle).Row
        End Function

        Public Sub MoveBy(ByVal delta As Integer)
            FocusedRowHandle = Math.Max(Focused, 0) + delta
        End Sub

        Public Function Focus() As Boolean
            Return Host.Table.Focus()
        End Function

        Public Sub ShowFindPanel()
            FindShown = True
            Host.FindPanel.Visible = True
            Host.FindBox.Focus()
        End Sub

        ' Empties the find panel's text, so the rows are filtered again without it; the panel stays shown.
        Public Sub ClearFindFilter()
            Host.FindBox.Text = ""
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ' Shows a new table: its rows as a DataView, the view's visible columns that the table holds.
        Friend Sub Bind(ByVal table As DataTable)
            If Data IsNot Nothing Then RemoveHandler Data.Columns.CollectionChanged, AddressOf TableColumnsChanged
            Data = table
            Shown = If(table Is Nothing, Nothing, New DataView(table))
            If table IsNot Nothing Then
                AddHandler table.Columns.CollectionChanged, AddressOf TableColumnsChanged
                AddHandler Shown.ListChanged, Sub() FixFocus()
            End If
            Focused = 0
            TableColumnsChanged(Nothing, Nothing)
        End Sub

        Private Sub TableColumnsChanged(ByVal sender As Object, ByVal e As CollectionChangeEventArgs)
            Dim Grid = Host.Table
            Grid.DataSource = Nothing
            Grid.Columns.Clear()
            If Shown IsNot Nothing Then
                Dim Order As New List(Of String)
                For Each Sort In SortInfo
                    If Data.Columns.Contains(Sort.Column.FieldName) Then Order.Add("[" & Sort.Column.FieldName & "]" & If(Sort.SortOrder = DevExpress.Data.ColumnSortOrder.Descending, " DESC", ""))
                Next
                If Data.DefaultView.Sort <> "" Then Order.Add(Data.DefaultView.Sort)
                Shown.Sort = String.Join(", ", Order)
                For Each Column In ShownColumns()
                    ' Every column is a plain text box column, whatever its ColumnEdit is. A check
                    ' edit therefore shows as text, and a combo box or button edit gets no
                    ' buttons; a memo edit only turns on wrapping. DevExpress shows each cell with
                    ' its repository item's editor.
                    Dim Cell As New DataGridViewTextBoxColumn With {.DataPropertyName = Column.FieldName, .HeaderText = Column.Caption, .Name = Column.FieldName, .Width = Column.Width, .MinimumWidth = Math.Max(2, Column.MinWidth), .ReadOnly = Column.OptionsColumn.ReadOnly OrElse Not Column.OptionsColumn.AllowEdit, .Tag = Column}
                    If TypeOf Column.ColumnEdit Is RepositoryItemMemoEdit Then Cell.DefaultCellStyle.WrapMode = DataGridViewTriState.True
                    Grid.Columns.Add(Cell)
                Next
                Grid.AutoSizeRowsMode = If(OptionsView.RowAutoHeight, DataGridViewAutoSizeRowsMode.AllCells, DataGridViewAutoSizeRowsMode.None)
                Grid.DataSource = Shown
            End If
            ShowAutoFilter()
            ApplyFilter()
        End Sub

        Private Function ShownColumns() As List(Of GridColumn)
            Dim List = Columns.FindAll(Function(c) c.Visible AndAlso Data IsNot Nothing AndAlso Data.Columns.Contains(c.FieldName))
            List.Sort(Function(a, b) a.VisibleIndex.CompareTo(b.VisibleIndex))
            Return List
        End Function

        ' Joins the filter string, the find panel's text (in any shown column) and the auto filter row's texts.
        Private Sub ApplyFilter()
            If Shown Is Nothing Then Return
            Dim Parts As New List(Of String)
            If FilterString.Trim() <> "" Then Parts.Add("(" & FilterString & ")")
            Dim Find = Host.FindBox.Text.Trim()
            If FindShown AndAlso Find <> "" Then
                Dim AnyColumn = ShownColumns().ConvertAll(Function(c) TextOf(c) & " LIKE '%" & LikeText(Find) & "%'")
                If AnyColumn.Count > 0 Then Parts.Add("(" & String.Join(" OR ", AnyColumn) & ")")
            End If
            If OptionsView.ShowAutoFilterRow Then
                For Each Entry In AutoFilters
                    If Entry.Value.Text.Trim() = "" OrElse Not Data.Columns.Contains(Entry.Key.FieldName) Then Continue For
                    Dim Front = If(Entry.Key.OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains, "%", "")
                    Parts.Add(TextOf(Entry.Key) & " LIKE '" & Front & LikeText(Entry.Value.Text.Trim()) & "%'")
                Next
            End If
            Shown.RowFilter = String.Join(" AND ", Parts)
            FixFocus()
        End Sub

        Private Shared Function TextOf(ByVal column As GridColumn) As String
            Return "CONVERT([" & column.FieldName & "], 'System.String')"
        End Function

        Private Shared Function LikeText(ByVal text As String) As String
            Dim Result As New System.Text.StringBuilder
            For Each C In text
                If "[]*%".IndexOf(C) >= 0 Then
                    Result.Append("[").Append(C).Append("]")
                ElseIf C = "'"c Then
                    Result.Append("''")
                Else
                    Result.Append(C)
                End If
            Next
            Return Result.ToString()
        End Function

        ' A text box above each shown column while the auto filter row is on.
        Private Sub ShowAutoFilter()
            If Host Is Nothing Then Return
            Host.FilterRow.Visible = OptionsView.ShowAutoFilterRow
            For Each Column In ShownColumns()
                If AutoFilters.ContainsKey(Column) Then Continue For
                Dim Box As New TextBox
                AddHandler Box.TextChanged, Sub() ApplyFilter()
                AutoFilters(Column) = Box
                Host.FilterRow.Controls.Add(Box)
            Next
            PlaceAutoFilters()
        End Sub

        Private Sub PlaceAutoFilters()
            For Each Entry In AutoFilters
                Dim Index = Host.Table.Columns.IndexOf(Host.Table.Columns(Entry.Key.FieldName))
                Dim Place = If(Index < 0, Rectangle.Empty, Host.Table.GetColumnDisplayRectangle(Index, False))
                Entry.Value.Visible = Place.Width > 0
                Entry.Value.SetBounds(Place.X, 0, Place.Width, Host.FilterRow.Height)
            Next
        End Sub

        ' Keeps the focused row within the rows shown, and shows it in the grid.
        Private Sub FixFocus()
            If Shown Is Nothing OrElse Shown.Count = 0 Then
                Focused = NoRow
                Return
            End If
            Focused = Math.Min(Math.Max(Focused, 0), Shown.Count - 1)
            Dim Grid = Host.Table
            If Grid.Columns.Count = 0 OrElse Focused >= Grid.Rows.Count Then Return
            Dim Column = If(FocusedColumn IsNot Nothing AndAlso Grid.Columns.Contains(FocusedColumn.FieldName), Grid.Columns(FocusedColumn.FieldName).Index, 0)
            Syncing = True
            Try
                If Grid.CurrentCell Is Nothing OrElse Grid.CurrentCell.RowIndex <> Focused Then Grid.CurrentCell = Grid.Rows(Focused).Cells(Column)
            Catch ex As Exception
            End Try
            Syncing = False
        End Sub

        Private Sub TableFocusChanged(ByVal sender As Object, ByVal e As EventArgs)
            If Not Syncing AndAlso Host.Table.CurrentCell IsNot Nothing Then Focused = Host.Table.CurrentCell.RowIndex
        End Sub

        ' A cell the user edited: its value goes into the row, then CellValueChanged is raised.
        Private Sub TableCellEdited(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
            Dim Value = Host.Table.Rows(e.RowIndex).Cells(e.ColumnIndex).Value
            Dim Row = TryCast(Host.Table.Rows(e.RowIndex).DataBoundItem, DataRowView)
            If Row IsNot Nothing Then Row.EndEdit()
            If Object.Equals(Value, EditStart) Then Return
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(e.RowIndex, TryCast(Host.Table.Columns(e.ColumnIndex).Tag, GridColumn), Value))
        End Sub

        ' A numeric mask used as display format shows the cell's number in the mask's format.
        Private Sub FormatCell(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs)
            Dim Column = TryCast(Host.Table.Columns(e.ColumnIndex).Tag, GridColumn)
            Dim Edit = TryCast(If(Column Is Nothing, Nothing, Column.ColumnEdit), RepositoryItemTextEdit)
            If Edit Is Nothing OrElse Not Edit.Mask.UseMaskAsDisplayFormat OrElse Edit.Mask.MaskType <> DevExpress.XtraEditors.Mask.MaskType.Numeric Then Return
            Dim Number As Decimal
            If e.Value IsNot Nothing AndAlso Decimal.TryParse(e.Value.ToString(), Number) Then
                e.Value = Number.ToString(Edit.Mask.EditMask)
                e.FormattingApplied = True
            End If
        End Sub
    End Class

End Namespace
