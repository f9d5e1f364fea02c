Partial Public Class DataSet_HoaDon
    Inherits Global.System.Data.DataSet
    
    Partial Public Class KHACH_HANGDataTable
        Inherits Global.System.Data.TypedTableBase(Of KHACH_HANGRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddKHACH_HANGRow(ByVal row As KHACH_HANGRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddKHACH_HANGRow( _
                    ByVal TEN_HOADON As String,  _
                    ByVal MAU_HOADON As String,  _
                    ByVal KYHIEU_HOADON As String,  _
                    ByVal SO_HOADON As String,  _
                    ByVal MA_KHACHHANG As String,  _
                    ByVal TEN_KHACHHANG As String,  _
                    ByVal MST_KHACHHANG As String,  _
                    ByVal TEN_DONVI As String,  _
                    ByVal DIACHI_KHACHHANG As String,  _
                    ByVal TEL_KHACHHANG As String,  _
                    ByVal SOTK_NGANHANG As String,  _
                    ByVal TEN_NGANHANG As String,  _
                    ByVal HINHTHUC_THANHTOAN As String,  _
                    ByVal NHANVIEN_BANHANG As String,  _
                    ByVal KHO_HANGHOA As String,  _
                    ByVal NGAY_HOADON As String,  _
                    ByVal TEN_CONGTY As String,  _
                    ByVal MST_CONGTY As String,  _
                    ByVal DIACHI_CONGTY As String,  _
                    ByVal TEL_CONGTY As String,  _
                    ByVal SOTK_NH_CONGTY As String,  _
                    ByVal TEN_NH_CONGTY As String) As KHACH_HANGRow
            Dim rowKHACH_HANGRow As KHACH_HANGRow = CType(Me.NewRow,KHACH_HANGRow)
            Dim columnValuesArray() As Object = New Object() {TEN_HOADON, MAU_HOADON, KYHIEU_HOADON, SO_HOADON, MA_KHACHHANG, TEN_KHACHHANG, MST_KHACHHANG, TEN_DONVI, DIACHI_KHACHHANG, TEL_KHACHHANG, SOTK_NGANHANG, TEN_NGANHANG, HINHTHUC_THANHTOAN, NHANVIEN_BANHANG, KHO_HANGHOA, NGAY_HOADON, TEN_CONGTY, MST_CONGTY, DIACHI_CONGTY, TEL_CONGTY, SOTK_NH_CONGTY, TEN_NH_CONGTY}
            rowKHACH_HANGRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowKHACH_HANGRow)
            Return rowKHACH_HANGRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KHACH_HANGDataTable = CType(MyBase.Clone,KHACH_HANGDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KHACH_HANGDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTEN_HOADON = MyBase.Columns("TEN_HOADON")
            Me.columnMAU_HOADON = MyBase.Columns("MAU_HOADON")
            Me.columnKYHIEU_HOADON = MyBase.Columns("KYHIEU_HOADON")
            Me.columnSO_HOADON = MyBase.Columns("SO_HOADON")
            Me.columnMA_KHACHHANG = MyBase.Columns("MA_KHACHHANG")
            Me.columnTEN_KHACHHANG = MyBase.Columns("TEN_KHACHHANG")
            Me.columnMST_KHACHHANG = MyBase.Columns("MST_KHACHHANG")
            Me.columnTEN_DONVI = MyBase.Columns("TEN_DONVI")
            Me.columnDIACHI_KHACHHANG = MyBase.Columns("DIACHI_KHACHHANG")
            Me.columnTEL_KHACHHANG = MyBase.Columns("TEL_KHACHHANG")
            Me.columnSOTK_NGANHANG = MyBase.Columns("SOTK_NGANHANG")
            Me.columnTEN_NGANHANG = MyBase.Columns("TEN_NGANHANG")
            Me.columnHINHTHUC_THANHTOAN = MyBase.Columns("HINHTHUC_THANHTOAN")
            Me.columnNHANVIEN_BANHANG = MyBase.Columns("NHANVIEN_BANHANG")
            Me.columnKHO_HANGHOA = MyBase.Columns("KHO_HANGHOA")
            Me.columnNGAY_HOADON = MyBase.Columns("NGAY_HOADON")
            Me.columnTEN_CONGTY = MyBase.Columns("TEN_CONGTY")
            Me.columnMST_CONGTY = MyBase.Columns("MST_CONGTY")
            Me.columnDIACHI_CONGTY = MyBase.Columns("DIACHI_CONGTY")
            Me.columnTEL_CONGTY = MyBase.Columns("TEL_CONGTY")
            Me.columnSOTK_NH_CONGTY = MyBase.Columns("SOTK_NH_CONGTY")
            Me.columnTEN_NH_CONGTY = MyBase.Columns("TEN_NH_CONGTY")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTEN_HOADON = New Global.System.Data.DataColumn("TEN_HOADON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEN_HOADON)
            Me.columnMAU_HOADON = New Global.System.Data.DataColumn("MAU_HOADON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAU_HOADON)
            Me.columnKYHIEU_HOADON = New Global.System.Data.DataColumn("KYHIEU_HOADON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKYHIEU_HOADON)
            Me.columnSO_HOADON = New Global.System.Data.DataColumn("SO_HOADON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSO_HOADON)
            Me.columnMA_KHACHHANG = New Global.System.Data.DataColumn("MA_KHACHHANG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMA_KHACHHANG)
            Me.columnTEN_KHACHHANG = New Global.System.Data.DataColumn("TEN_KHACHHANG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEN_KHACHHANG)
            Me.columnMST_KHACHHANG = New Global.System.Data.DataColumn("MST_KHACHHANG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMST_KHACHHANG)
            Me.columnTEN_DONVI = New Global.System.Data.DataColumn("TEN_DONVI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEN_DONVI)
            Me.columnDIACHI_KHACHHANG = New Global.System.Data.DataColumn("DIACHI_KHACHHANG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIACHI_KHACHHANG)
            Me.columnTEL_KHACHHANG = New Global.System.Data.DataColumn("TEL_KHACHHANG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEL_KHACHHANG)
            Me.columnSOTK_NGANHANG = New Global.System.Data.DataColumn("SOTK_NGANHANG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSOTK_NGANHANG)
            Me.columnTEN_NGANHANG = New Global.System.Data.DataColumn("TEN_NGANHANG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEN_NGANHANG)
            Me.columnHINHTHUC_THANHTOAN = New Global.System.Data.DataColumn("HINHTHUC_THANHTOAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHINHTHUC_THANHTOAN)
            Me.columnNHANVIEN_BANHANG = New Global.System.Data.DataColumn("NHANVIEN_BANHANG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNHANVIEN_BANHANG)
            Me.columnKHO_HANGHOA = New Global.System.Data.DataColumn("KHO_HANGHOA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKHO_HANGHOA)
            Me.columnNGAY_HOADON = New Global.System.Data.DataColumn("NGAY_HOADON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNGAY_HOADON)
            Me.columnTEN_CONGTY = New Global.System.Data.DataColumn("TEN_CONGTY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEN_CONGTY)
            Me.columnMST_CONGTY = New Global.System.Data.DataColumn("MST_CONGTY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMST_CONGTY)
            Me.columnDIACHI_CONGTY = New Global.System.Data.DataColumn("DIACHI_CONGTY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIACHI_CONGTY)
            Me.columnTEL_CONGTY = New Global.System.Data.DataColumn("TEL_CONGTY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEL_CONGTY)
            Me.columnSOTK_NH_CONGTY = New Global.System.Data.DataColumn("SOTK_NH_CONGTY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSOTK_NH_CONGTY)
            Me.columnTEN_NH_CONGTY = New Global.System.Data.DataColumn("TEN_NH_CONGTY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEN_NH_CONGTY)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewKHACH_HANGRow() As KHACH_HANGRow
            Return CType(Me.NewRow,KHACH_HANGRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KHACH_HANGRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KHACH_HANGRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent KHACH_HANGRowChanged(Me, New KHACH_HANGRowChangeEvent(CType(e.Row,KHACH_HANGRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent KHACH_HANGRowChanging(Me, New KHACH_HANGRowChangeEvent(CType(e.Row,KHACH_HANGRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent KHACH_HANGRowDeleted(Me, New KHACH_HANGRowChangeEvent(CType(e.Row,KHACH_HANGRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent KHACH_HANGRowDeleting(Me, New KHACH_HANGRowChangeEvent(CType(e.Row,KHACH_HANGRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveKHACH_HANGRow(ByVal row As KHACH_HANGRow)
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
            attribute2.FixedValue = "KHACH_HANGDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class THANH_TOANDataTable
        Inherits Global.System.Data.TypedTableBase(Of THANH_TOANRow)
        
        Private columnTONG_TIENHANG As Global.System.Data.DataColumn
        
        Private columnTIEN_GIAMGIA As Global.System.Data.DataColumn
        
        Private columnTILE_CHIETKHAU As Global.System.Data.DataColumn
        
        Private columnTIEN_CHIETKHAU As Global.System.Data.DataColumn
        
        Private columnTILE_THUE As Global.System.Data.DataColumn
        
        Private columnTIEN_THUE As Global.System.Data.DataColumn
        
        Private columnTHUE_KHAC As Global.System.Data.DataColumn
        
        Private columnPHI_KHAC As Global.System.Data.DataColumn
        
        Private columnTONG_CONG As Global.System.Data.DataColumn
        
        Private columnTHANHTIEN_TEXT As Global.System.Data.DataColumn
        
        Private columnTONGTIEN_KCT As Global.System.Data.DataColumn
        
        Private columnTONGTIEN_TRUOCTHUE0 As Global.System.Data.DataColumn
        
        Private columnTONGTIEN_TRUOCTHUE5 As Global.System.Data.DataColumn
        
        Private columnTONGTIEN_TRUOCTHUE10 As Global.System.Data.DataColumn
        
        Private columnTONGTIEN_VAT5 As Global.System.Data.DataColumn
        
        Private columnTONGTIEN_VAT10 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "THANH_TOAN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TONG_TIENHANGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTONG_TIENHANG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TIEN_GIAMGIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIEN_GIAMGIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TILE_CHIETKHAUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTILE_CHIETKHAU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TIEN_CHIETKHAUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIEN_CHIETKHAU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TILE_THUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTILE_THUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TIEN_THUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIEN_THUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property THUE_KHACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTHUE_KHAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PHI_KHACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPHI_KHAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TONG_CONGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTONG_CONG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property THANHTIEN_TEXTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTHANHTIEN_TEXT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TONGTIEN_KCTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTONGTIEN_KCT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TONGTIEN_TRUOCTHUE0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTONGTIEN_TRUOCTHUE0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TONGTIEN_TRUOCTHUE5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTONGTIEN_TRUOCTHUE5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TONGTIEN_TRUOCTHUE10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTONGTIEN_TRUOCTHUE10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TONGTIEN_VAT5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTONGTIEN_VAT5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TONGTIEN_VAT10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTONGTIEN_VAT10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As THANH_TOANRow
            Get
                Return CType(Me.Rows(index),THANH_TOANRow)
            End Get
        End Property
        
        Public Event THANH_TOANRowChanging As THANH_TOANRowChangeEventHandler
        
        Public Event THANH_TOANRowChanged As THANH_TOANRowChangeEventHandler
        
        Public Event THANH_TOANRowDeleting As THANH_TOANRowChangeEventHandler
        
        Public Event THANH_TOANRowDeleted As THANH_TOANRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTHANH_TOANRow(ByVal row As THANH_TOANRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTHANH_TOANRow(ByVal TONG_TIENHANG As String, ByVal TIEN_GIAMGIA As String, ByVal TILE_CHIETKHAU As String, ByVal TIEN_CHIETKHAU As String, ByVal TILE_THUE As String, ByVal TIEN_THUE As String, ByVal THUE_KHAC As String, ByVal PHI_KHAC As String, ByVal TONG_CONG As String, ByVal THANHTIEN_TEXT As String, ByVal TONGTIEN_KCT As String, ByVal TONGTIEN_TRUOCTHUE0 As String, ByVal TONGTIEN_TRUOCTHUE5 As String, ByVal TONGTIEN_TRUOCTHUE10 As String, ByVal TONGTIEN_VAT5 As String, ByVal TONGTIEN_VAT10 As String) As THANH_TOANRow
            Dim rowTHANH_TOANRow As THANH_TOANRow = CType(Me.NewRow,THANH_TOANRow)
            Dim columnValuesArray() As Object = New Object() {TONG_TIENHANG, TIEN_GIAMGIA, TILE_CHIETKHAU, TIEN_CHIETKHAU, TILE_THUE, TIEN_THUE, THUE_KHAC, PHI_KHAC, TONG_CONG, THANHTIEN_TEXT, TONGTIEN_KCT, TONGTIEN_TRUOCTHUE0, TONGTIEN_TRUOCTHUE5, TONGTIEN_TRUOCTHUE10, TONGTIEN_VAT5, TONGTIEN_VAT10}
            rowTHANH_TOANRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTHANH_TOANRow)
            Return rowTHANH_TOANRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As THANH_TOANDataTable = CType(MyBase.Clone,THANH_TOANDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New THANH_TOANDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTONG_TIENHANG = MyBase.Columns("TONG_TIENHANG")
            Me.columnTIEN_GIAMGIA = MyBase.Columns("TIEN_GIAMGIA")
            Me.columnTILE_CHIETKHAU = MyBase.Columns("TILE_CHIETKHAU")
            Me.columnTIEN_CHIETKHAU = MyBase.Columns("TIEN_CHIETKHAU")
            Me.columnTILE_THUE = MyBase.Columns("TILE_THUE")
            Me.columnTIEN_THUE = MyBase.Columns("TIEN_THUE")
            Me.columnTHUE_KHAC = MyBase.Columns("THUE_KHAC")
            Me.columnPHI_KHAC = MyBase.Columns("PHI_KHAC")
            Me.columnTONG_CONG = MyBase.Columns("TONG_CONG")
            Me.columnTHANHTIEN_TEXT = MyBase.Columns("THANHTIEN_TEXT")
            Me.columnTONGTIEN_KCT = MyBase.Columns("TONGTIEN_KCT")
            Me.columnTONGTIEN_TRUOCTHUE0 = MyBase.Columns("TONGTIEN_TRUOCTHUE0")
            Me.columnTONGTIEN_TRUOCTHUE5 = MyBase.Columns("TONGTIEN_TRUOCTHUE5")
            Me.columnTONGTIEN_TRUOCTHUE10 = MyBase.Columns("TONGTIEN_TRUOCTHUE10")
            Me.columnTONGTIEN_VAT5 = MyBase.Columns("TONGTIEN_VAT5")
            Me.columnTONGTIEN_VAT10 = MyBase.Columns("TONGTIEN_VAT10")
        End Sub
        
    End Class
    
End Class
