Option Strict Off
Option Explicit On

Partial Public Class DataSet_HoaDon
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub KHACH_HANGRowChangeEventHandler(ByVal sender As Object, ByVal e As KHACH_HANGRowChangeEvent)
    
    Public Delegate Sub THANH_TOANRowChangeEventHandler(ByVal sender As Object, ByVal e As THANH_TOANRowChangeEvent)
    
    Public Delegate Sub DM_HANGHOARowChangeEventHandler(ByVal sender As Object, ByVal e As DM_HANGHOARowChangeEvent)
    
    Public Delegate Sub DM_SAISOTRowChangeEventHandler(ByVal sender As Object, ByVal e As DM_SAISOTRowChangeEvent)
    
    Public Delegate Sub DS_CKSRowChangeEventHandler(ByVal sender As Object, ByVal e As DS_CKSRowChangeEvent)
    
    Public Delegate Sub DS_TCGPRowChangeEventHandler(ByVal sender As Object, ByVal e As DS_TCGPRowChangeEvent)
    
    Public Delegate Sub DS_TCTNRowChangeEventHandler(ByVal sender As Object, ByVal e As DS_TCTNRowChangeEvent)
    
    Partial Public Class DS_CKSRow
        Inherits Global.System.Data.DataRow
        
        Private tableDS_CKS As DS_CKSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HINH_THUC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDS_CKS.HINH_THUCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HINH_THUC' in table 'DS_CKS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDS_CKS.HINH_THUCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTTNull() As Boolean
            Return Me.IsNull(Me.tableDS_CKS.STTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTTNull()
            Me(Me.tableDS_CKS.STTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEN_CQNull() As Boolean
            Return Me.IsNull(Me.tableDS_CKS.TEN_CQColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEN_CQNull()
            Me(Me.tableDS_CKS.TEN_CQColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSO_SERINull() As Boolean
            Return Me.IsNull(Me.tableDS_CKS.SO_SERIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSO_SERINull()
            Me(Me.tableDS_CKS.SO_SERIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTU_NGAYNull() As Boolean
            Return Me.IsNull(Me.tableDS_CKS.TU_NGAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTU_NGAYNull()
            Me(Me.tableDS_CKS.TU_NGAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEN_NGAYNull() As Boolean
            Return Me.IsNull(Me.tableDS_CKS.DEN_NGAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEN_NGAYNull()
            Me(Me.tableDS_CKS.DEN_NGAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHINH_THUCNull() As Boolean
            Return Me.IsNull(Me.tableDS_CKS.HINH_THUCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHINH_THUCNull()
            Me(Me.tableDS_CKS.HINH_THUCColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row class for table DS_TCGP.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DS_TCGPRow
        Inherits Global.System.Data.DataRow
        
        Private tableDS_TCGP As DS_TCGPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDS_TCGP = CType(Me.Table,DS_TCGPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STT() As String
            Get
                Try 
                    Return CType(Me(Me.tableDS_TCGP.STTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STT' in table 'DS_TCGP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDS_TCGP.STTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TTCGP() As String
            Get
                Try 
                    Return CType(Me(Me.tableDS_TCGP.TTCGPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TTCGP' in table 'DS_TCGP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDS_TCGP.TTCGPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MSTTCGP() As String
            Get
                Try 
                    Return CType(Me(Me.tableDS_TCGP.MSTTCGPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSTTCGP' in table 'DS_TCGP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDS_TCGP.MSTTCGPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNgay() As String
            Get
                Try 
                    Return CType(Me(Me.tableDS_TCGP.TNgayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNgay' in table 'DS_TCGP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDS_TCGP.TNgayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DNgay() As String
            Get
                Try 
                    Return CType(Me(Me.tableDS_TCGP.DNgayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DNgay' in table 'DS_TCGP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDS_TCGP.DNgayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GChu() As String
            Get
                Try 
                    Return CType(Me(Me.tableDS_TCGP.GChuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GChu' in table 'DS_TCGP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDS_TCGP.GChuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTTNull() As Boolean
            Return Me.IsNull(Me.tableDS_TCGP.STTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTTNull()
            Me(Me.tableDS_TCGP.STTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTTCGPNull() As Boolean
            Return Me.IsNull(Me.tableDS_TCGP.TTCGPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTTCGPNull()
            Me(Me.tableDS_TCGP.TTCGPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMSTTCGPNull() As Boolean
            Return Me.IsNull(Me.tableDS_TCGP.MSTTCGPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMSTTCGPNull()
            Me(Me.tableDS_TCGP.MSTTCGPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNgayNull() As Boolean
            Return Me.IsNull(Me.tableDS_TCGP.TNgayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNgayNull()
            Me(Me.tableDS_TCGP.TNgayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDNgayNull() As Boolean
            Return Me.IsNull(Me.tableDS_TCGP.DNgayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDNgayNull()
            Me(Me.tableDS_TCGP.DNgayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGChuNull() As Boolean
            Return Me.IsNull(Me.tableDS_TCGP.GChuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGChuNull()
            Me(Me.tableDS_TCGP.GChuColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row class for table DS_TCTN.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DS_TCTNRow
        Inherits Global.System.Data.DataRow
        
        Private tableDS_TCTN As DS_TCTNDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDS_TCTN = CType(Me.Table,DS_TCTNDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STT() As String
            Get
                Try 
                    Return CType(Me(Me.tableDS_TCTN.STTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STT' in table 'DS_TCTN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDS_TCTN.STTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TTCTN() As String
            Get
                Try 
                    Return CType(Me(Me.tableDS_TCTN.TTCTNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TTCTN' in table 'DS_TCTN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDS_TCTN.TTCTNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MSTTCTN() As String
            Get
                Try 
                    Return CType(Me(Me.tableDS_TCTN.MSTTCTNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSTTCTN' in table 'DS_TCTN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDS_TCTN.MSTTCTNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TNgay() As String
            Get
                Try 
                    Return CType(Me(Me.tableDS_TCTN.TNgayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TNgay' in table 'DS_TCTN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDS_TCTN.TNgayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DNgay() As String
            Get
                Try 
                    Return CType(Me(Me.tableDS_TCTN.DNgayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DNgay' in table 'DS_TCTN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDS_TCTN.DNgayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GChu() As String
            Get
                Try 
                    Return CType(Me(Me.tableDS_TCTN.GChuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GChu' in table 'DS_TCTN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDS_TCTN.GChuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTTNull() As Boolean
            Return Me.IsNull(Me.tableDS_TCTN.STTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTTNull()
            Me(Me.tableDS_TCTN.STTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTTCTNNull() As Boolean
            Return Me.IsNull(Me.tableDS_TCTN.TTCTNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTTCTNNull()
            Me(Me.tableDS_TCTN.TTCTNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMSTTCTNNull() As Boolean
            Return Me.IsNull(Me.tableDS_TCTN.MSTTCTNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMSTTCTNNull()
            Me(Me.tableDS_TCTN.MSTTCTNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTNgayNull() As Boolean
            Return Me.IsNull(Me.tableDS_TCTN.TNgayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTNgayNull()
            Me(Me.tableDS_TCTN.TNgayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDNgayNull() As Boolean
            Return Me.IsNull(Me.tableDS_TCTN.DNgayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDNgayNull()
            Me(Me.tableDS_TCTN.DNgayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGChuNull() As Boolean
            Return Me.IsNull(Me.tableDS_TCTN.GChuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGChuNull()
            Me(Me.tableDS_TCTN.GChuColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class KHACH_HANGRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As KHACH_HANGRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As KHACH_HANGRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As KHACH_HANGRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class THANH_TOANRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As THANH_TOANRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As THANH_TOANRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As THANH_TOANRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DM_HANGHOARowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DM_HANGHOARow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DM_HANGHOARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DM_HANGHOARow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DM_SAISOTRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DM_SAISOTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DM_SAISOTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DM_SAISOTRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DS_CKSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DS_CKSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DS_CKSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DS_CKSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DS_TCGPRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DS_TCGPRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DS_TCGPRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DS_TCGPRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DS_TCTNRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DS_TCTNRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DS_TCTNRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DS_TCTNRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
