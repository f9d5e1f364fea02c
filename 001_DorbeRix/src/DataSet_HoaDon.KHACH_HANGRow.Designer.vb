Option Strict Off
Option Explicit On

Partial Public Class DataSet_HoaDon
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DS_TCTNDataTable
        Inherits Global.System.Data.TypedTableBase(Of DS_TCTNRow)
        
        Public Event DS_TCTNRowChanged As DS_TCTNRowChangeEventHandler
        
        Public Event DS_TCTNRowDeleting As DS_TCTNRowChangeEventHandler
        
        Public Event DS_TCTNRowDeleted As DS_TCTNRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDS_TCTNRow(ByVal row As DS_TCTNRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDS_TCTNRow(ByVal STT As String, ByVal TTCTN As String, ByVal MSTTCTN As String, ByVal TNgay As String, ByVal DNgay As String, ByVal GChu As String) As DS_TCTNRow
            Dim rowDS_TCTNRow As DS_TCTNRow = CType(Me.NewRow,DS_TCTNRow)
            Dim columnValuesArray() As Object = New Object() {STT, TTCTN, MSTTCTN, TNgay, DNgay, GChu}
            rowDS_TCTNRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDS_TCTNRow)
            Return rowDS_TCTNRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DS_TCTNDataTable = CType(MyBase.Clone,DS_TCTNDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DS_TCTNDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSTT = MyBase.Columns("STT")
            Me.columnTTCTN = MyBase.Columns("TTCTN")
            Me.columnMSTTCTN = MyBase.Columns("MSTTCTN")
            Me.columnTNgay = MyBase.Columns("TNgay")
            Me.columnDNgay = MyBase.Columns("DNgay")
            Me.columnGChu = MyBase.Columns("GChu")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSTT = New Global.System.Data.DataColumn("STT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTT)
            Me.columnTTCTN = New Global.System.Data.DataColumn("TTCTN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTTCTN)
            Me.columnMSTTCTN = New Global.System.Data.DataColumn("MSTTCTN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSTTCTN)
            Me.columnTNgay = New Global.System.Data.DataColumn("TNgay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNgay)
            Me.columnDNgay = New Global.System.Data.DataColumn("DNgay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDNgay)
            Me.columnGChu = New Global.System.Data.DataColumn("GChu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGChu)
            Me.columnTTCTN.Caption = "TEN_CQ"
            Me.columnMSTTCTN.Caption = "SO_SERI"
            Me.columnTNgay.Caption = "TU_NGAY"
            Me.columnDNgay.Caption = "DEN_NGAY"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDS_TCTNRow() As DS_TCTNRow
            Return CType(Me.NewRow,DS_TCTNRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DS_TCTNRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DS_TCTNRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DS_TCTNRowChanged(Me, New DS_TCTNRowChangeEvent(CType(e.Row,DS_TCTNRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DS_TCTNRowChanging(Me, New DS_TCTNRowChangeEvent(CType(e.Row,DS_TCTNRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DS_TCTNRowDeleted(Me, New DS_TCTNRowChangeEvent(CType(e.Row,DS_TCTNRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DS_TCTNRowDeleting(Me, New DS_TCTNRowChangeEvent(CType(e.Row,DS_TCTNRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDS_TCTNRow(ByVal row As DS_TCTNRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DataSet_HoaDon = New DataSet_HoaDon
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DS_TCTNDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class KHACH_HANGRow
        Inherits Global.System.Data.DataRow
        
        Private tableKHACH_HANG As KHACH_HANGDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKHACH_HANG = CType(Me.Table,KHACH_HANGDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEN_HOADON() As String
            Get
                Try 
                    Return CType(Me(Me.tableKHACH_HANG.TEN_HOADONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEN_HOADON' in table 'KHACH_HANG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKHACH_HANG.TEN_HOADONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MAU_HOADON() As String
            Get
                Try 
                    Return CType(Me(Me.tableKHACH_HANG.MAU_HOADONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAU_HOADON' in table 'KHACH_HANG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKHACH_HANG.MAU_HOADONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KYHIEU_HOADON() As String
            Get
                Try 
                    Return CType(Me(Me.tableKHACH_HANG.KYHIEU_HOADONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KYHIEU_HOADON' in table 'KHACH_HANG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKHACH_HANG.KYHIEU_HOADONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SO_HOADON() As String
            Get
                Try 
                    Return CType(Me(Me.tableKHACH_HANG.SO_HOADONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SO_HOADON' in table 'KHACH_HANG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKHACH_HANG.SO_HOADONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MA_KHACHHANG() As String
            Get
                Try 
                    Return CType(Me(Me.tableKHACH_HANG.MA_KHACHHANGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MA_KHACHHANG' in table 'KHACH_HANG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKHACH_HANG.MA_KHACHHANGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEN_KHACHHANG() As String
            Get
                Try 
                    Return CType(Me(Me.tableKHACH_HANG.TEN_KHACHHANGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEN_KHACHHANG' in table 'KHACH_HANG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKHACH_HANG.TEN_KHACHHANGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_KHACHHANG() As String
            Get
                Try 
                    Return CType(Me(Me.tableKHACH_HANG.MST_KHACHHANGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MST_KHACHHANG' in table 'KHACH_HANG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKHACH_HANG.MST_KHACHHANGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEN_DONVI() As String
            Get
                Try 
                    Return CType(Me(Me.tableKHACH_HANG.TEN_DONVIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEN_DONVI' in table 'KHACH_HANG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKHACH_HANG.TEN_DONVIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIACHI_KHACHHANG() As String
            Get
                Try 
                    Return CType(Me(Me.tableKHACH_HANG.DIACHI_KHACHHANGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIACHI_KHACHHANG' in table 'KHACH_HANG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKHACH_HANG.DIACHI_KHACHHANGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEL_KHACHHANG() As String
            Get
                Try 
                    Return CType(Me(Me.tableKHACH_HANG.TEL_KHACHHANGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEL_KHACHHANG' in table 'KHACH_HANG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKHACH_HANG.TEL_KHACHHANGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOTK_NGANHANG() As String
            Get
                Try 
                    Return CType(Me(Me.tableKHACH_HANG.SOTK_NGANHANGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SOTK_NGANHANG' in table 'KHACH_HANG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKHACH_HANG.SOTK_NGANHANGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEN_NGANHANG() As String
            Get
                Try 
                    Return CType(Me(Me.tableKHACH_HANG.TEN_NGANHANGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEN_NGANHANG' in table 'KHACH_HANG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKHACH_HANG.TEN_NGANHANGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HINHTHUC_THANHTOAN() As String
            Get
                Try 
                    Return CType(Me(Me.tableKHACH_HANG.HINHTHUC_THANHTOANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HINHTHUC_THANHTOAN' in table 'KHACH_HANG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKHACH_HANG.HINHTHUC_THANHTOANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NHANVIEN_BANHANG() As String
            Get
                Try 
                    Return CType(Me(Me.tableKHACH_HANG.NHANVIEN_BANHANGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NHANVIEN_BANHANG' in table 'KHACH_HANG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKHACH_HANG.NHANVIEN_BANHANGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KHO_HANGHOA() As String
            Get
                Try 
                    Return CType(Me(Me.tableKHACH_HANG.KHO_HANGHOAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KHO_HANGHOA' in table 'KHACH_HANG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKHACH_HANG.KHO_HANGHOAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NGAY_HOADON() As String
            Get
                Try 
                    Return CType(Me(Me.tableKHACH_HANG.NGAY_HOADONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NGAY_HOADON' in table 'KHACH_HANG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKHACH_HANG.NGAY_HOADONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEN_CONGTY() As String
            Get
                Try 
                    Return CType(Me(Me.tableKHACH_HANG.TEN_CONGTYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEN_CONGTY' in table 'KHACH_HANG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKHACH_HANG.TEN_CONGTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MST_CONGTY() As String
            Get
                Try 
                    Return CType(Me(Me.tableKHACH_HANG.MST_CONGTYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MST_CONGTY' in table 'KHACH_HANG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKHACH_HANG.MST_CONGTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIACHI_CONGTY() As String
            Get
                Try 
                    Return CType(Me(Me.tableKHACH_HANG.DIACHI_CONGTYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIACHI_CONGTY' in table 'KHACH_HANG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKHACH_HANG.DIACHI_CONGTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEL_CONGTY() As String
            Get
                Try 
                    Return CType(Me(Me.tableKHACH_HANG.TEL_CONGTYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEL_CONGTY' in table 'KHACH_HANG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKHACH_HANG.TEL_CONGTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOTK_NH_CONGTY() As String
            Get
                Try 
                    Return CType(Me(Me.tableKHACH_HANG.SOTK_NH_CONGTYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SOTK_NH_CONGTY' in table 'KHACH_HANG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKHACH_HANG.SOTK_NH_CONGTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEN_NH_CONGTY() As String
            Get
                Try 
                    Return CType(Me(Me.tableKHACH_HANG.TEN_NH_CONGTYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEN_NH_CONGTY' in table 'KHACH_HANG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKHACH_HANG.TEN_NH_CONGTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEN_HOADONNull() As Boolean
            Return Me.IsNull(Me.tableKHACH_HANG.TEN_HOADONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEN_HOADONNull()
            Me(Me.tableKHACH_HANG.TEN_HOADONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMAU_HOADONNull() As Boolean
            Return Me.IsNull(Me.tableKHACH_HANG.MAU_HOADONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMAU_HOADONNull()
            Me(Me.tableKHACH_HANG.MAU_HOADONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKYHIEU_HOADONNull() As Boolean
            Return Me.IsNull(Me.tableKHACH_HANG.KYHIEU_HOADONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKYHIEU_HOADONNull()
            Me(Me.tableKHACH_HANG.KYHIEU_HOADONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSO_HOADONNull() As Boolean
            Return Me.IsNull(Me.tableKHACH_HANG.SO_HOADONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSO_HOADONNull()
            Me(Me.tableKHACH_HANG.SO_HOADONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMA_KHACHHANGNull() As Boolean
            Return Me.IsNull(Me.tableKHACH_HANG.MA_KHACHHANGColumn)
        End Function
        
    End Class
    
End Class
