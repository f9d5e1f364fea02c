Option Strict Off
Option Explicit On

Partial Public Class DataSet_HoaDon
    Inherits Global.System.Data.DataSet
    
    Partial Public Class THANH_TOANDataTable
        Inherits Global.System.Data.TypedTableBase(Of THANH_TOANRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTONG_TIENHANG = New Global.System.Data.DataColumn("TONG_TIENHANG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTONG_TIENHANG)
            Me.columnTIEN_GIAMGIA = New Global.System.Data.DataColumn("TIEN_GIAMGIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIEN_GIAMGIA)
            Me.columnTILE_CHIETKHAU = New Global.System.Data.DataColumn("TILE_CHIETKHAU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTILE_CHIETKHAU)
            Me.columnTIEN_CHIETKHAU = New Global.System.Data.DataColumn("TIEN_CHIETKHAU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIEN_CHIETKHAU)
            Me.columnTILE_THUE = New Global.System.Data.DataColumn("TILE_THUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTILE_THUE)
            Me.columnTIEN_THUE = New Global.System.Data.DataColumn("TIEN_THUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIEN_THUE)
            Me.columnTHUE_KHAC = New Global.System.Data.DataColumn("THUE_KHAC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTHUE_KHAC)
            Me.columnPHI_KHAC = New Global.System.Data.DataColumn("PHI_KHAC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPHI_KHAC)
            Me.columnTONG_CONG = New Global.System.Data.DataColumn("TONG_CONG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTONG_CONG)
            Me.columnTHANHTIEN_TEXT = New Global.System.Data.DataColumn("THANHTIEN_TEXT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTHANHTIEN_TEXT)
            Me.columnTONGTIEN_KCT = New Global.System.Data.DataColumn("TONGTIEN_KCT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTONGTIEN_KCT)
            Me.columnTONGTIEN_TRUOCTHUE0 = New Global.System.Data.DataColumn("TONGTIEN_TRUOCTHUE0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTONGTIEN_TRUOCTHUE0)
            Me.columnTONGTIEN_TRUOCTHUE5 = New Global.System.Data.DataColumn("TONGTIEN_TRUOCTHUE5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTONGTIEN_TRUOCTHUE5)
            Me.columnTONGTIEN_TRUOCTHUE10 = New Global.System.Data.DataColumn("TONGTIEN_TRUOCTHUE10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTONGTIEN_TRUOCTHUE10)
            Me.columnTONGTIEN_VAT5 = New Global.System.Data.DataColumn("TONGTIEN_VAT5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTONGTIEN_VAT5)
            Me.columnTONGTIEN_VAT10 = New Global.System.Data.DataColumn("TONGTIEN_VAT10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTONGTIEN_VAT10)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTHANH_TOANRow() As THANH_TOANRow
            Return CType(Me.NewRow,THANH_TOANRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New THANH_TOANRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(THANH_TOANRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent THANH_TOANRowChanged(Me, New THANH_TOANRowChangeEvent(CType(e.Row,THANH_TOANRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent THANH_TOANRowChanging(Me, New THANH_TOANRowChangeEvent(CType(e.Row,THANH_TOANRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent THANH_TOANRowDeleted(Me, New THANH_TOANRowChangeEvent(CType(e.Row,THANH_TOANRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent THANH_TOANRowDeleting(Me, New THANH_TOANRowChangeEvent(CType(e.Row,THANH_TOANRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTHANH_TOANRow(ByVal row As THANH_TOANRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet_HoaDon = New DataSet_HoaDon()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "THANH_TOANDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DM_HANGHOADataTable
        Inherits Global.System.Data.TypedTableBase(Of DM_HANGHOARow)
        
        Private columnCOL_KHOHANG As Global.System.Data.DataColumn
        
        Private columnCOL_MA_VT As Global.System.Data.DataColumn
        
        Private columnCOL_TEN_VT As Global.System.Data.DataColumn
        
        Private columnCOL_DV_TINH As Global.System.Data.DataColumn
        
        Private columnCOL_DON_GIA As Global.System.Data.DataColumn
        
        Private columnCOL_SO_LUONG As Global.System.Data.DataColumn
        
        Private columnCOL_THANH_TIEN As Global.System.Data.DataColumn
        
        Private columnSTT As Global.System.Data.DataColumn
        
        Private columnCOL_TIEN_GG As Global.System.Data.DataColumn
        
        Private columnCOL_THUE_SUAT As Global.System.Data.DataColumn
        
        Private columnCOL_TIEN_THUE As Global.System.Data.DataColumn
        
        Private columnCOL_THANHTIEN_VAT As Global.System.Data.DataColumn
        
        Private columnCOL_SKHUNG As Global.System.Data.DataColumn
        
        Private columnCOL_SMAY As Global.System.Data.DataColumn
        
        Private columnCOL_BIEN_KS As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DM_HANGHOA"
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
        Public ReadOnly Property COL_KHOHANGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOL_KHOHANG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_MA_VTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOL_MA_VT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_TEN_VTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOL_TEN_VT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_DV_TINHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOL_DV_TINH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_DON_GIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOL_DON_GIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_SO_LUONGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOL_SO_LUONG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_THANH_TIENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOL_THANH_TIEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_TIEN_GGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOL_TIEN_GG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_THUE_SUATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOL_THUE_SUAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_TIEN_THUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOL_TIEN_THUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_THANHTIEN_VATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOL_THANHTIEN_VAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_SKHUNGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOL_SKHUNG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_SMAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOL_SMAY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COL_BIEN_KSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOL_BIEN_KS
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DM_HANGHOARow
            Get
                Return CType(Me.Rows(index),DM_HANGHOARow)
            End Get
        End Property
        
        Public Event DM_HANGHOARowChanging As DM_HANGHOARowChangeEventHandler
        
        Public Event DM_HANGHOARowChanged As DM_HANGHOARowChangeEventHandler
        
        Public Event DM_HANGHOARowDeleting As DM_HANGHOARowChangeEventHandler
        
        Public Event DM_HANGHOARowDeleted As DM_HANGHOARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDM_HANGHOARow(ByVal row As DM_HANGHOARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDM_HANGHOARow( _
                    ByVal COL_KHOHANG As String,  _
                    ByVal COL_MA_VT As String,  _
                    ByVal COL_TEN_VT As String,  _
                    ByVal COL_DV_TINH As String,  _
                    ByVal COL_DON_GIA As String,  _
                    ByVal COL_SO_LUONG As String,  _
                    ByVal COL_THANH_TIEN As String,  _
                    ByVal STT As String,  _
                    ByVal COL_TIEN_GG As String,  _
                    ByVal COL_THUE_SUAT As String,  _
                    ByVal COL_TIEN_THUE As String,  _
                    ByVal COL_THANHTIEN_VAT As String,  _
                    ByVal COL_SKHUNG As String,  _
                    ByVal COL_SMAY As String,  _
                    ByVal COL_BIEN_KS As String) As DM_HANGHOARow
            Dim rowDM_HANGHOARow As DM_HANGHOARow = CType(Me.NewRow,DM_HANGHOARow)
            Dim columnValuesArray() As Object = New Object() {COL_KHOHANG, COL_MA_VT, COL_TEN_VT, COL_DV_TINH, COL_DON_GIA, COL_SO_LUONG, COL_THANH_TIEN, STT, COL_TIEN_GG, COL_THUE_SUAT, COL_TIEN_THUE, COL_THANHTIEN_VAT, COL_SKHUNG, COL_SMAY, COL_BIEN_KS}
            rowDM_HANGHOARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDM_HANGHOARow)
            Return rowDM_HANGHOARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DM_HANGHOADataTable = CType(MyBase.Clone,DM_HANGHOADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DM_HANGHOADataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCOL_KHOHANG = MyBase.Columns("COL_KHOHANG")
            Me.columnCOL_MA_VT = MyBase.Columns("COL_MA_VT")
            Me.columnCOL_TEN_VT = MyBase.Columns("COL_TEN_VT")
            Me.columnCOL_DV_TINH = MyBase.Columns("COL_DV_TINH")
            Me.columnCOL_DON_GIA = MyBase.Columns("COL_DON_GIA")
            Me.columnCOL_SO_LUONG = MyBase.Columns("COL_SO_LUONG")
            Me.columnCOL_THANH_TIEN = MyBase.Columns("COL_THANH_TIEN")
            Me.columnSTT = MyBase.Columns("STT")
            Me.columnCOL_TIEN_GG = MyBase.Columns("COL_TIEN_GG")
            Me.columnCOL_THUE_SUAT = MyBase.Columns("COL_THUE_SUAT")
            Me.columnCOL_TIEN_THUE = MyBase.Columns("COL_TIEN_THUE")
            Me.columnCOL_THANHTIEN_VAT = MyBase.Columns("COL_THANHTIEN_VAT")
            Me.columnCOL_SKHUNG = MyBase.Columns("COL_SKHUNG")
            Me.columnCOL_SMAY = MyBase.Columns("COL_SMAY")
            Me.columnCOL_BIEN_KS = MyBase.Columns("COL_BIEN_KS")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCOL_KHOHANG = New Global.System.Data.DataColumn("COL_KHOHANG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOL_KHOHANG)
            Me.columnCOL_MA_VT = New Global.System.Data.DataColumn("COL_MA_VT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOL_MA_VT)
            Me.columnCOL_TEN_VT = New Global.System.Data.DataColumn("COL_TEN_VT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOL_TEN_VT)
            Me.columnCOL_DV_TINH = New Global.System.Data.DataColumn("COL_DV_TINH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOL_DV_TINH)
            Me.columnCOL_DON_GIA = New Global.System.Data.DataColumn("COL_DON_GIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOL_DON_GIA)
            Me.columnCOL_SO_LUONG = New Global.System.Data.DataColumn("COL_SO_LUONG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOL_SO_LUONG)
            Me.columnCOL_THANH_TIEN = New Global.System.Data.DataColumn("COL_THANH_TIEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOL_THANH_TIEN)
            Me.columnSTT = New Global.System.Data.DataColumn("STT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTT)
            Me.columnCOL_TIEN_GG = New Global.System.Data.DataColumn("COL_TIEN_GG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOL_TIEN_GG)
            Me.columnCOL_THUE_SUAT = New Global.System.Data.DataColumn("COL_THUE_SUAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOL_THUE_SUAT)
            Me.columnCOL_TIEN_THUE = New Global.System.Data.DataColumn("COL_TIEN_THUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOL_TIEN_THUE)
            Me.columnCOL_THANHTIEN_VAT = New Global.System.Data.DataColumn("COL_THANHTIEN_VAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOL_THANHTIEN_VAT)
            Me.columnCOL_SKHUNG = New Global.System.Data.DataColumn("COL_SKHUNG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOL_SKHUNG)
            Me.columnCOL_SMAY = New Global.System.Data.DataColumn("COL_SMAY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOL_SMAY)
            Me.columnCOL_BIEN_KS = New Global.System.Data.DataColumn("COL_BIEN_KS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOL_BIEN_KS)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDM_HANGHOARow() As DM_HANGHOARow
            Return CType(Me.NewRow,DM_HANGHOARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DM_HANGHOARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DM_HANGHOARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DM_HANGHOARowChanged(Me, New DM_HANGHOARowChangeEvent(CType(e.Row,DM_HANGHOARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DM_HANGHOARowChanging(Me, New DM_HANGHOARowChangeEvent(CType(e.Row,DM_HANGHOARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DM_HANGHOARowDeleted(Me, New DM_HANGHOARowChangeEvent(CType(e.Row,DM_HANGHOARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DM_HANGHOARowDeleting(Me, New DM_HANGHOARowChangeEvent(CType(e.Row,DM_HANGHOARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDM_HANGHOARow(ByVal row As DM_HANGHOARow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
