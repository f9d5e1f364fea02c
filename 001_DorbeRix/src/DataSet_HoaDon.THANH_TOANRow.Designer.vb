Partial Public Class DataSet_HoaDon
    Inherits Global.System.Data.DataSet
    
    Partial Public Class KHACH_HANGRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMA_KHACHHANGNull()
            Me(Me.tableKHACH_HANG.MA_KHACHHANGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEN_KHACHHANGNull() As Boolean
            Return Me.IsNull(Me.tableKHACH_HANG.TEN_KHACHHANGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEN_KHACHHANGNull()
            Me(Me.tableKHACH_HANG.TEN_KHACHHANGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMST_KHACHHANGNull() As Boolean
            Return Me.IsNull(Me.tableKHACH_HANG.MST_KHACHHANGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMST_KHACHHANGNull()
            Me(Me.tableKHACH_HANG.MST_KHACHHANGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEN_DONVINull() As Boolean
            Return Me.IsNull(Me.tableKHACH_HANG.TEN_DONVIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEN_DONVINull()
            Me(Me.tableKHACH_HANG.TEN_DONVIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIACHI_KHACHHANGNull() As Boolean
            Return Me.IsNull(Me.tableKHACH_HANG.DIACHI_KHACHHANGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIACHI_KHACHHANGNull()
            Me(Me.tableKHACH_HANG.DIACHI_KHACHHANGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEL_KHACHHANGNull() As Boolean
            Return Me.IsNull(Me.tableKHACH_HANG.TEL_KHACHHANGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEL_KHACHHANGNull()
            Me(Me.tableKHACH_HANG.TEL_KHACHHANGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSOTK_NGANHANGNull() As Boolean
            Return Me.IsNull(Me.tableKHACH_HANG.SOTK_NGANHANGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSOTK_NGANHANGNull()
            Me(Me.tableKHACH_HANG.SOTK_NGANHANGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEN_NGANHANGNull() As Boolean
            Return Me.IsNull(Me.tableKHACH_HANG.TEN_NGANHANGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEN_NGANHANGNull()
            Me(Me.tableKHACH_HANG.TEN_NGANHANGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHINHTHUC_THANHTOANNull() As Boolean
            Return Me.IsNull(Me.tableKHACH_HANG.HINHTHUC_THANHTOANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHINHTHUC_THANHTOANNull()
            Me(Me.tableKHACH_HANG.HINHTHUC_THANHTOANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNHANVIEN_BANHANGNull() As Boolean
            Return Me.IsNull(Me.tableKHACH_HANG.NHANVIEN_BANHANGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNHANVIEN_BANHANGNull()
            Me(Me.tableKHACH_HANG.NHANVIEN_BANHANGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKHO_HANGHOANull() As Boolean
            Return Me.IsNull(Me.tableKHACH_HANG.KHO_HANGHOAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKHO_HANGHOANull()
            Me(Me.tableKHACH_HANG.KHO_HANGHOAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNGAY_HOADONNull() As Boolean
            Return Me.IsNull(Me.tableKHACH_HANG.NGAY_HOADONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNGAY_HOADONNull()
            Me(Me.tableKHACH_HANG.NGAY_HOADONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEN_CONGTYNull() As Boolean
            Return Me.IsNull(Me.tableKHACH_HANG.TEN_CONGTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEN_CONGTYNull()
            Me(Me.tableKHACH_HANG.TEN_CONGTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMST_CONGTYNull() As Boolean
            Return Me.IsNull(Me.tableKHACH_HANG.MST_CONGTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMST_CONGTYNull()
            Me(Me.tableKHACH_HANG.MST_CONGTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIACHI_CONGTYNull() As Boolean
            Return Me.IsNull(Me.tableKHACH_HANG.DIACHI_CONGTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIACHI_CONGTYNull()
            Me(Me.tableKHACH_HANG.DIACHI_CONGTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEL_CONGTYNull() As Boolean
            Return Me.IsNull(Me.tableKHACH_HANG.TEL_CONGTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEL_CONGTYNull()
            Me(Me.tableKHACH_HANG.TEL_CONGTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSOTK_NH_CONGTYNull() As Boolean
            Return Me.IsNull(Me.tableKHACH_HANG.SOTK_NH_CONGTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSOTK_NH_CONGTYNull()
            Me(Me.tableKHACH_HANG.SOTK_NH_CONGTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEN_NH_CONGTYNull() As Boolean
            Return Me.IsNull(Me.tableKHACH_HANG.TEN_NH_CONGTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEN_NH_CONGTYNull()
            Me(Me.tableKHACH_HANG.TEN_NH_CONGTYColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class THANH_TOANRow
        Inherits Global.System.Data.DataRow
        
        Private tableTHANH_TOAN As THANH_TOANDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTHANH_TOAN = CType(Me.Table,THANH_TOANDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TONG_TIENHANG() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHANH_TOAN.TONG_TIENHANGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TONG_TIENHANG' in table 'THANH_TOAN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHANH_TOAN.TONG_TIENHANGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIEN_GIAMGIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHANH_TOAN.TIEN_GIAMGIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TIEN_GIAMGIA' in table 'THANH_TOAN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHANH_TOAN.TIEN_GIAMGIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TILE_CHIETKHAU() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHANH_TOAN.TILE_CHIETKHAUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TILE_CHIETKHAU' in table 'THANH_TOAN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHANH_TOAN.TILE_CHIETKHAUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIEN_CHIETKHAU() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHANH_TOAN.TIEN_CHIETKHAUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TIEN_CHIETKHAU' in table 'THANH_TOAN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHANH_TOAN.TIEN_CHIETKHAUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TILE_THUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHANH_TOAN.TILE_THUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TILE_THUE' in table 'THANH_TOAN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHANH_TOAN.TILE_THUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIEN_THUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHANH_TOAN.TIEN_THUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TIEN_THUE' in table 'THANH_TOAN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHANH_TOAN.TIEN_THUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property THUE_KHAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHANH_TOAN.THUE_KHACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'THUE_KHAC' in table 'THANH_TOAN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHANH_TOAN.THUE_KHACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PHI_KHAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHANH_TOAN.PHI_KHACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PHI_KHAC' in table 'THANH_TOAN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHANH_TOAN.PHI_KHACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TONG_CONG() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHANH_TOAN.TONG_CONGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TONG_CONG' in table 'THANH_TOAN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHANH_TOAN.TONG_CONGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property THANHTIEN_TEXT() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHANH_TOAN.THANHTIEN_TEXTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'THANHTIEN_TEXT' in table 'THANH_TOAN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHANH_TOAN.THANHTIEN_TEXTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TONGTIEN_KCT() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHANH_TOAN.TONGTIEN_KCTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TONGTIEN_KCT' in table 'THANH_TOAN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHANH_TOAN.TONGTIEN_KCTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TONGTIEN_TRUOCTHUE0() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHANH_TOAN.TONGTIEN_TRUOCTHUE0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TONGTIEN_TRUOCTHUE0' in table 'THANH_TOAN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHANH_TOAN.TONGTIEN_TRUOCTHUE0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TONGTIEN_TRUOCTHUE5() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHANH_TOAN.TONGTIEN_TRUOCTHUE5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TONGTIEN_TRUOCTHUE5' in table 'THANH_TOAN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHANH_TOAN.TONGTIEN_TRUOCTHUE5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TONGTIEN_TRUOCTHUE10() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHANH_TOAN.TONGTIEN_TRUOCTHUE10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TONGTIEN_TRUOCTHUE10' in table 'THANH_TOAN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHANH_TOAN.TONGTIEN_TRUOCTHUE10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TONGTIEN_VAT5() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHANH_TOAN.TONGTIEN_VAT5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TONGTIEN_VAT5' in table 'THANH_TOAN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHANH_TOAN.TONGTIEN_VAT5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TONGTIEN_VAT10() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHANH_TOAN.TONGTIEN_VAT10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TONGTIEN_VAT10' in table 'THANH_TOAN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHANH_TOAN.TONGTIEN_VAT10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTONG_TIENHANGNull() As Boolean
            Return Me.IsNull(Me.tableTHANH_TOAN.TONG_TIENHANGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTONG_TIENHANGNull()
            Me(Me.tableTHANH_TOAN.TONG_TIENHANGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIEN_GIAMGIANull() As Boolean
            Return Me.IsNull(Me.tableTHANH_TOAN.TIEN_GIAMGIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIEN_GIAMGIANull()
            Me(Me.tableTHANH_TOAN.TIEN_GIAMGIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTILE_CHIETKHAUNull() As Boolean
            Return Me.IsNull(Me.tableTHANH_TOAN.TILE_CHIETKHAUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTILE_CHIETKHAUNull()
            Me(Me.tableTHANH_TOAN.TILE_CHIETKHAUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIEN_CHIETKHAUNull() As Boolean
            Return Me.IsNull(Me.tableTHANH_TOAN.TIEN_CHIETKHAUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIEN_CHIETKHAUNull()
            Me(Me.tableTHANH_TOAN.TIEN_CHIETKHAUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTILE_THUENull() As Boolean
            Return Me.IsNull(Me.tableTHANH_TOAN.TILE_THUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTILE_THUENull()
            Me(Me.tableTHANH_TOAN.TILE_THUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIEN_THUENull() As Boolean
            Return Me.IsNull(Me.tableTHANH_TOAN.TIEN_THUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIEN_THUENull()
            Me(Me.tableTHANH_TOAN.TIEN_THUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTHUE_KHACNull() As Boolean
            Return Me.IsNull(Me.tableTHANH_TOAN.THUE_KHACColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTHUE_KHACNull()
            Me(Me.tableTHANH_TOAN.THUE_KHACColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPHI_KHACNull() As Boolean
            Return Me.IsNull(Me.tableTHANH_TOAN.PHI_KHACColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPHI_KHACNull()
            Me(Me.tableTHANH_TOAN.PHI_KHACColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTONG_CONGNull() As Boolean
            Return Me.IsNull(Me.tableTHANH_TOAN.TONG_CONGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTONG_CONGNull()
            Me(Me.tableTHANH_TOAN.TONG_CONGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTHANHTIEN_TEXTNull() As Boolean
            Return Me.IsNull(Me.tableTHANH_TOAN.THANHTIEN_TEXTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTHANHTIEN_TEXTNull()
            Me(Me.tableTHANH_TOAN.THANHTIEN_TEXTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTONGTIEN_KCTNull() As Boolean
            Return Me.IsNull(Me.tableTHANH_TOAN.TONGTIEN_KCTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTONGTIEN_KCTNull()
            Me(Me.tableTHANH_TOAN.TONGTIEN_KCTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTONGTIEN_TRUOCTHUE0Null() As Boolean
            Return Me.IsNull(Me.tableTHANH_TOAN.TONGTIEN_TRUOCTHUE0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTONGTIEN_TRUOCTHUE0Null()
            Me(Me.tableTHANH_TOAN.TONGTIEN_TRUOCTHUE0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTONGTIEN_TRUOCTHUE5Null() As Boolean
            Return Me.IsNull(Me.tableTHANH_TOAN.TONGTIEN_TRUOCTHUE5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTONGTIEN_TRUOCTHUE5Null()
            Me(Me.tableTHANH_TOAN.TONGTIEN_TRUOCTHUE5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTONGTIEN_TRUOCTHUE10Null() As Boolean
            Return Me.IsNull(Me.tableTHANH_TOAN.TONGTIEN_TRUOCTHUE10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTONGTIEN_TRUOCTHUE10Null()
            Me(Me.tableTHANH_TOAN.TONGTIEN_TRUOCTHUE10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTONGTIEN_VAT5Null() As Boolean
            Return Me.IsNull(Me.tableTHANH_TOAN.TONGTIEN_VAT5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTONGTIEN_VAT5Null()
            Me(Me.tableTHANH_TOAN.TONGTIEN_VAT5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTONGTIEN_VAT10Null() As Boolean
            Return Me.IsNull(Me.tableTHANH_TOAN.TONGTIEN_VAT10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTONGTIEN_VAT10Null()
            Me(Me.tableTHANH_TOAN.TONGTIEN_VAT10Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DM_HANGHOARow
        Inherits Global.System.Data.DataRow
        
        Private tableDM_HANGHOA As DM_HANGHOADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDM_HANGHOA = CType(Me.Table,DM_HANGHOADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COL_KHOHANG() As String
            Get
                Try 
                    Return CType(Me(Me.tableDM_HANGHOA.COL_KHOHANGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COL_KHOHANG' in table 'DM_HANGHOA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDM_HANGHOA.COL_KHOHANGColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
