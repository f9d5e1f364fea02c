' Defines strongly typed row wrappers for three tables of the DataSet_HoaDon typed DataSet:
' DM_HANGHOA, DM_SAISOT and DS_CKS. Each row reads and writes its columns through a cached
' reference to its own typed table, using that table's column objects as indexers into the
' underlying DataRow. Every column is exposed as a String property whose getter turns a DBNull
' value into a StrongTypingException. The matching IsXNull and SetXNull pair lets callers test for
' DBNull first or store it on purpose. Callers are expected to check IsXNull before reading any
' column that may be empty.
Option Strict Off
Option Explicit On

Partial Public Class DataSet_HoaDon
    Inherits Global.System.Data.DataSet

    Partial Public Class DM_HANGHOARow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' COL_MA_VT gets and sets its cell by indexing the row with the DataColumn object held by
        ''' tableDM_HANGHOA, not with a name or an ordinal. That stays correct even if the table's
        ''' column order changes. The debugger attribute makes the debugger step over this accessor
        ''' by default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property COL_MA_VT() As String
            Get
                ' A row just made by NewRow holds DBNull in every column without a default.
                ' Reading COL_MA_VT at that point lands in the Catch below, while IsCOL_MA_VTNull
                ' returns True.
                Try
                    Return CType(Me(Me.tableDM_HANGHOA.COL_MA_VTColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' Converting DBNull to String raises InvalidCastException. It is rethrown as
                    ' StrongTypingException, with the original kept as the inner exception, so
                    ' callers can catch a single typed-DataSet error. The message assumes the
                    ' cause was DBNull.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COL_MA_VT' in table 'DM_HANGHOA' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Writing through the indexer raises the table's ColumnChanging and ColumnChanged
                ' events and applies the column's constraints, such as ReadOnly and MaxLength. A
                ' rejected value throws here and leaves the cell unchanged.
                Me(Me.tableDM_HANGHOA.COL_MA_VTColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same access pattern as COL_MA_VT: the value is returned as String, and DBNull makes the
        ''' getter throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property COL_TEN_VT() As String
            Get
                ' Guarded read. The cell's current value must already be a non-DBNull value before
                ' this cast can succeed.
                Try
                    Return CType(Me(Me.tableDM_HANGHOA.COL_TEN_VTColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COL_TEN_VT' in table 'DM_HANGHOA' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' The row's RowState becomes Modified here for an Unchanged row. An Added or
                ' Detached row keeps its state.
                Me(Me.tableDM_HANGHOA.COL_TEN_VTColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' COL_DV_TINH follows the same get/set contract. Use IsCOL_DV_TINHNull to test for an
        ''' empty cell without triggering an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property COL_DV_TINH() As String
            Get
                Try
                    Return CType(Me(Me.tableDM_HANGHOA.COL_DV_TINHColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' The column name in the message is fixed text, so renaming the property or
                    ' column does not update it.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COL_DV_TINH' in table 'DM_HANGHOA' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDM_HANGHOA.COL_DV_TINHColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' COL_DON_GIA is typed String, like every column in this row. Any caller that computes
        ''' with it has to convert the text itself, and must check IsCOL_DON_GIANull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property COL_DON_GIA() As String
            Get
                Try
                    ' With Option Strict Off, CType on the Object cell uses late-bound conversion.
                    ' A value of a non-String type would be converted to text here instead of
                    ' failing, and only DBNull reaches the Catch.
                    Return CType(Me(Me.tableDM_HANGHOA.COL_DON_GIAColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COL_DON_GIA' in table 'DM_HANGHOA' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' The value is stored as given. No trimming, parsing or range check happens in
                ' this setter.
                Me(Me.tableDM_HANGHOA.COL_DON_GIAColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' COL_SO_LUONG is exposed as String, so a value such as "5" round-trips as "5". The stored
        ''' text is not checked as a number here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property COL_SO_LUONG() As String
            Get
                Try
                    ' Reads the current version of the cell. Reading a row marked Deleted throws
                    ' DeletedRowInaccessibleException before the cast is reached.
                    Return CType(Me(Me.tableDM_HANGHOA.COL_SO_LUONGColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COL_SO_LUONG' in table 'DM_HANGHOA' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDM_HANGHOA.COL_SO_LUONGColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' COL_THANH_TIEN is stored independently of the other columns. Nothing in this row
        ''' computes it from other cells, so whatever writes the row must keep it consistent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property COL_THANH_TIEN() As String
            Get
                Try
                    ' Same guarded read. A DBNull cell surfaces as StrongTypingException, not as
                    ' Nothing or an empty string.
                    Return CType(Me(Me.tableDM_HANGHOA.COL_THANH_TIENColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COL_THANH_TIEN' in table 'DM_HANGHOA' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDM_HANGHOA.COL_THANH_TIENColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' STT uses the same String-over-DataColumn pattern. DM_SAISOTRow and DS_CKSRow each define
        ''' an STT of their own against their own tables.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property STT() As String
            Get
                Try
                    ' Throws for DBNull. Callers iterating rows should test IsSTTNull first when
                    ' some rows may lack this value.
                    Return CType(Me(Me.tableDM_HANGHOA.STTColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STT' in table 'DM_HANGHOA' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDM_HANGHOA.STTColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' COL_TIEN_GG follows the same contract as the other column properties of this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property COL_TIEN_GG() As String
            Get
                Try
                    Return CType(Me(Me.tableDM_HANGHOA.COL_TIEN_GGColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COL_TIEN_GG' in table 'DM_HANGHOA' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDM_HANGHOA.COL_TIEN_GGColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' COL_THUE_SUAT is held as text, so any conversion of the stored value happens outside
        ''' this accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property COL_THUE_SUAT() As String
            Get
                Try
                    Return CType(Me(Me.tableDM_HANGHOA.COL_THUE_SUATColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COL_THUE_SUAT' in table 'DM_HANGHOA' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDM_HANGHOA.COL_THUE_SUATColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' COL_TIEN_THUE is read and written as an independent String cell. Nothing here keeps it
        ''' in step with COL_THUE_SUAT or COL_THANH_TIEN.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property COL_TIEN_THUE() As String
            Get
                Try
                    Return CType(Me(Me.tableDM_HANGHOA.COL_TIEN_THUEColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COL_TIEN_THUE' in table 'DM_HANGHOA' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDM_HANGHOA.COL_TIEN_THUEColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' COL_THANHTIEN_VAT uses the same guarded getter and plain setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property COL_THANHTIEN_VAT() As String
            Get
                Try
                    Return CType(Me(Me.tableDM_HANGHOA.COL_THANHTIEN_VATColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COL_THANHTIEN_VAT' in table 'DM_HANGHOA' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDM_HANGHOA.COL_THANHTIEN_VATColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' COL_SKHUNG, COL_SMAY and COL_BIEN_KS below use the identical pattern, each bound to its
        ''' own column object of tableDM_HANGHOA.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property COL_SKHUNG() As String
            Get
                Try
                    Return CType(Me(Me.tableDM_HANGHOA.COL_SKHUNGColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COL_SKHUNG' in table 'DM_HANGHOA' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' The setter accepts any String. Column constraints such as MaxLength are enforced
                ' by the DataColumn, not here.
                Me(Me.tableDM_HANGHOA.COL_SKHUNGColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property COL_SMAY() As String
            Get
                Try
                    Return CType(Me(Me.tableDM_HANGHOA.COL_SMAYColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COL_SMAY' in table 'DM_HANGHOA' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDM_HANGHOA.COL_SMAYColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property COL_BIEN_KS() As String
            Get
                Try
                    Return CType(Me(Me.tableDM_HANGHOA.COL_BIEN_KSColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COL_BIEN_KS' in table 'DM_HANGHOA' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDM_HANGHOA.COL_BIEN_KSColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' IsCOL_KHOHANGNull uses DataRow.IsNull on the column object, which checks the current
        ''' value against DBNull. No typed property for COL_KHOHANG appears in this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCOL_KHOHANGNull() As Boolean
            Return Me.IsNull(Me.tableDM_HANGHOA.COL_KHOHANGColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCOL_KHOHANGNull()
            ' Convert.DBNull is the same instance as DBNull.Value. Assigning it goes through the
            ' normal indexer, so change events fire, and a column that disallows nulls rejects it
            ' with an exception.
            Me(Me.tableDM_HANGHOA.COL_KHOHANGColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Call this before reading COL_MA_VT when a row may be new or loaded with empty data. It
        ''' returns True exactly when the getter would throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCOL_MA_VTNull() As Boolean
            Return Me.IsNull(Me.tableDM_HANGHOA.COL_MA_VTColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCOL_MA_VTNull()
            ' This is the only way to empty the cell through the typed API; the String setter
            ' always stores the given value. Afterwards, IsCOL_MA_VTNull returns True and the
            ' COL_MA_VT getter throws.
            Me(Me.tableDM_HANGHOA.COL_MA_VTColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCOL_TEN_VTNull() As Boolean
            ' Returns True for a DBNull cell. An empty string counts as a value, so "" gives False
            ' here.
            Return Me.IsNull(Me.tableDM_HANGHOA.COL_TEN_VTColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCOL_TEN_VTNull()
            Me(Me.tableDM_HANGHOA.COL_TEN_VTColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCOL_DV_TINHNull() As Boolean
            Return Me.IsNull(Me.tableDM_HANGHOA.COL_DV_TINHColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCOL_DV_TINHNull()
            Me(Me.tableDM_HANGHOA.COL_DV_TINHColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCOL_DON_GIANull() As Boolean
            ' Check this before reading COL_DON_GIA to avoid a StrongTypingException on rows where
            ' the cell is empty.
            Return Me.IsNull(Me.tableDM_HANGHOA.COL_DON_GIAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCOL_DON_GIANull()
            ' Marks the cell as having no value, which is distinct from storing an empty string.
            Me(Me.tableDM_HANGHOA.COL_DON_GIAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCOL_SO_LUONGNull() As Boolean
            ' Test for DBNull in COL_SO_LUONG. As with every IsXNull here, it reads only the
            ' current row version.
            Return Me.IsNull(Me.tableDM_HANGHOA.COL_SO_LUONGColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCOL_SO_LUONGNull()
            Me(Me.tableDM_HANGHOA.COL_SO_LUONGColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCOL_THANH_TIENNull() As Boolean
            Return Me.IsNull(Me.tableDM_HANGHOA.COL_THANH_TIENColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCOL_THANH_TIENNull()
            Me(Me.tableDM_HANGHOA.COL_THANH_TIENColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSTTNull() As Boolean
            ' True when STT holds DBNull. A row added without an STT value reports True until one
            ' is assigned.
            Return Me.IsNull(Me.tableDM_HANGHOA.STTColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSTTNull()
            Me(Me.tableDM_HANGHOA.STTColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCOL_TIEN_GGNull() As Boolean
            ' Null test for COL_TIEN_GG, used to guard its throwing getter.
            Return Me.IsNull(Me.tableDM_HANGHOA.COL_TIEN_GGColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCOL_TIEN_GGNull()
            Me(Me.tableDM_HANGHOA.COL_TIEN_GGColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCOL_THUE_SUATNull() As Boolean
            ' Null test for COL_THUE_SUAT before the String getter is used.
            Return Me.IsNull(Me.tableDM_HANGHOA.COL_THUE_SUATColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCOL_THUE_SUATNull()
            Me(Me.tableDM_HANGHOA.COL_THUE_SUATColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCOL_TIEN_THUENull() As Boolean
            Return Me.IsNull(Me.tableDM_HANGHOA.COL_TIEN_THUEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCOL_TIEN_THUENull()
            Me(Me.tableDM_HANGHOA.COL_TIEN_THUEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCOL_THANHTIEN_VATNull() As Boolean
            ' Null test for COL_THANHTIEN_VAT. This pair follows the same contract as every other
            ' IsXNull/SetXNull pair in the row.
            Return Me.IsNull(Me.tableDM_HANGHOA.COL_THANHTIEN_VATColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCOL_THANHTIEN_VATNull()
            Me(Me.tableDM_HANGHOA.COL_THANHTIEN_VATColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCOL_SKHUNGNull() As Boolean
            Return Me.IsNull(Me.tableDM_HANGHOA.COL_SKHUNGColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCOL_SKHUNGNull()
            ' Setting DBNull on COL_SKHUNG changes RowState the same way a normal assignment does.
            Me(Me.tableDM_HANGHOA.COL_SKHUNGColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCOL_SMAYNull() As Boolean
            Return Me.IsNull(Me.tableDM_HANGHOA.COL_SMAYColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCOL_SMAYNull()
            Me(Me.tableDM_HANGHOA.COL_SMAYColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCOL_BIEN_KSNull() As Boolean
            Return Me.IsNull(Me.tableDM_HANGHOA.COL_BIEN_KSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCOL_BIEN_KSNull()
            ' Last of the DM_HANGHOA null setters. Like the others, it writes DBNull through the
            ' row indexer.
            Me(Me.tableDM_HANGHOA.COL_BIEN_KSColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class DM_SAISOTRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed table that owns this row, cached once in the constructor. Every accessor below
        ''' reads its column objects from it, so it must be set before any property is used.
        ''' </summary>
        Private tableDM_SAISOT As DM_SAISOTDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is already set by the base constructor, and the cast to DM_SAISOTDataTable
            ' fixes the typed reference for the row's lifetime.
            Me.tableDM_SAISOT = CType(Me.Table, DM_SAISOTDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property STT() As String
            Get
                Try
                    ' Same guarded read as the DM_HANGHOA rows, but resolved against DM_SAISOT's
                    ' own STT column.
                    Return CType(Me(Me.tableDM_SAISOT.STTColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STT' in table 'DM_SAISOT' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDM_SAISOT.STTColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' MCQTCap is a String column of DM_SAISOT. Its getter throws StrongTypingException on
        ''' DBNull, and IsMCQTCapNull is the non-throwing check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property MCQTCap() As String
            Get
                Try
                    Return CType(Me(Me.tableDM_SAISOT.MCQTCapColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MCQTCap' in table 'DM_SAISOT' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDM_SAISOT.MCQTCapColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' KHHDon and SHDon below are separate String columns, each with its own null test and null
        ''' setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property KHHDon() As String
            Get
                Try
                    Return CType(Me(Me.tableDM_SAISOT.KHHDonColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KHHDon' in table 'DM_SAISOT' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDM_SAISOT.KHHDonColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SHDon() As String
            Get
                Try
                    Return CType(Me(Me.tableDM_SAISOT.SHDonColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHDon' in table 'DM_SAISOT' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDM_SAISOT.SHDonColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Ngay is held as String, not DateTime. Any date parsing or formatting happens outside
        ''' this row class, and text is stored exactly as assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Ngay() As String
            Get
                Try
                    ' A DBNull date cell throws here, so check IsNgayNull for rows that may not
                    ' have a date yet.
                    Return CType(Me(Me.tableDM_SAISOT.NgayColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ngay' in table 'DM_SAISOT' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDM_SAISOT.NgayColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' LADHDDT, TCTBao and LDo use the same pattern: String cast on read and direct indexer
        ''' write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LADHDDT() As String
            Get
                Try
                    Return CType(Me(Me.tableDM_SAISOT.LADHDDTColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LADHDDT' in table 'DM_SAISOT' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDM_SAISOT.LADHDDTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TCTBao() As String
            Get
                Try
                    Return CType(Me(Me.tableDM_SAISOT.TCTBaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TCTBao' in table 'DM_SAISOT' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Assignment triggers the table's column-change events and constraint checks
                ' before the value is kept.
                Me(Me.tableDM_SAISOT.TCTBaoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LDo() As String
            Get
                Try
                    Return CType(Me(Me.tableDM_SAISOT.LDoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LDo' in table 'DM_SAISOT' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDM_SAISOT.LDoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSTTNull() As Boolean
            ' Returns True when STT of this DM_SAISOT row is DBNull. This is independent of STT in
            ' the other tables.
            Return Me.IsNull(Me.tableDM_SAISOT.STTColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSTTNull()
            Me(Me.tableDM_SAISOT.STTColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMCQTCapNull() As Boolean
            Return Me.IsNull(Me.tableDM_SAISOT.MCQTCapColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMCQTCapNull()
            ' Stores DBNull in MCQTCap, after which the MCQTCap getter throws until a new value is
            ' set.
            Me(Me.tableDM_SAISOT.MCQTCapColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsKHHDonNull() As Boolean
            Return Me.IsNull(Me.tableDM_SAISOT.KHHDonColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetKHHDonNull()
            Me(Me.tableDM_SAISOT.KHHDonColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSHDonNull() As Boolean
            Return Me.IsNull(Me.tableDM_SAISOT.SHDonColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSHDonNull()
            Me(Me.tableDM_SAISOT.SHDonColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNgayNull() As Boolean
            ' Guard for the Ngay getter, which would otherwise throw on an empty date cell.
            Return Me.IsNull(Me.tableDM_SAISOT.NgayColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNgayNull()
            Me(Me.tableDM_SAISOT.NgayColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLADHDDTNull() As Boolean
            Return Me.IsNull(Me.tableDM_SAISOT.LADHDDTColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLADHDDTNull()
            Me(Me.tableDM_SAISOT.LADHDDTColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTCTBaoNull() As Boolean
            Return Me.IsNull(Me.tableDM_SAISOT.TCTBaoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTCTBaoNull()
            Me(Me.tableDM_SAISOT.TCTBaoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLDoNull() As Boolean
            Return Me.IsNull(Me.tableDM_SAISOT.LDoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLDoNull()
            ' Clears LDo to DBNull through the indexer, so the usual change events and null
            ' constraints apply.
            Me(Me.tableDM_SAISOT.LDoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class DS_CKSRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the typed owning table in tableDS_CKS. Every property below reads its column
            ' objects from that field.
            Me.tableDS_CKS = CType(Me.Table, DS_CKSDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property STT() As String
            Get
                Try
                    ' Guarded read for DS_CKS.STT. DBNull becomes a StrongTypingException that
                    ' names table DS_CKS.
                    Return CType(Me(Me.tableDS_CKS.STTColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STT' in table 'DS_CKS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDS_CKS.STTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TEN_CQ() As String
            Get
                Try
                    Return CType(Me(Me.tableDS_CKS.TEN_CQColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEN_CQ' in table 'DS_CKS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDS_CKS.TEN_CQColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' SO_SERI is a plain String column. Its getter throws on DBNull, and no null-test helper
        ''' is defined for DS_CKS columns in this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SO_SERI() As String
            Get
                Try
                    Return CType(Me(Me.tableDS_CKS.SO_SERIColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SO_SERI' in table 'DS_CKS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDS_CKS.SO_SERIColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' TU_NGAY and DEN_NGAY are stored as String, not DateTime. Nothing here compares them or
        ''' checks that TU_NGAY comes before DEN_NGAY.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TU_NGAY() As String
            Get
                Try
                    Return CType(Me(Me.tableDS_CKS.TU_NGAYColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TU_NGAY' in table 'DS_CKS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDS_CKS.TU_NGAYColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DEN_NGAY() As String
            Get
                Try
                    ' Throws StrongTypingException when DEN_NGAY is DBNull. Without an
                    ' IsDEN_NGAYNull helper, callers can test with the row's IsNull on the column.
                    Return CType(Me(Me.tableDS_CKS.DEN_NGAYColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEN_NGAY' in table 'DS_CKS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Writes the text as given. Any date format or ordering rule must be enforced by
                ' the caller.
                Me(Me.tableDS_CKS.DEN_NGAYColumn) = value
            End Set
        End Property

    End Class

End Class
