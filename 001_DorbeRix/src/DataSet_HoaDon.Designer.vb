Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet_HoaDon"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DataSet_HoaDon
    Inherits Global.System.Data.DataSet
    
    Private tableKHACH_HANG As KHACH_HANGDataTable
    
    Private tableTHANH_TOAN As THANH_TOANDataTable
    
    Private tableDM_HANGHOA As DM_HANGHOADataTable
    
    Private tableDM_SAISOT As DM_SAISOTDataTable
    
    Private tableDS_CKS As DS_CKSDataTable
    
    Private tableDS_TCGP As DS_TCGPDataTable
    
    Private tableDS_TCTN As DS_TCTNDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("KHACH_HANG")) Is Nothing) Then
                MyBase.Tables.Add(New KHACH_HANGDataTable(ds.Tables("KHACH_HANG")))
            End If
            If (Not (ds.Tables("THANH_TOAN")) Is Nothing) Then
                MyBase.Tables.Add(New THANH_TOANDataTable(ds.Tables("THANH_TOAN")))
            End If
            If (Not (ds.Tables("DM_HANGHOA")) Is Nothing) Then
                MyBase.Tables.Add(New DM_HANGHOADataTable(ds.Tables("DM_HANGHOA")))
            End If
            If (Not (ds.Tables("DM_SAISOT")) Is Nothing) Then
                MyBase.Tables.Add(New DM_SAISOTDataTable(ds.Tables("DM_SAISOT")))
            End If
            If (Not (ds.Tables("DS_CKS")) Is Nothing) Then
                MyBase.Tables.Add(New DS_CKSDataTable(ds.Tables("DS_CKS")))
            End If
            If (Not (ds.Tables("DS_TCGP")) Is Nothing) Then
                MyBase.Tables.Add(New DS_TCGPDataTable(ds.Tables("DS_TCGP")))
            End If
            If (Not (ds.Tables("DS_TCTN")) Is Nothing) Then
                MyBase.Tables.Add(New DS_TCTNDataTable(ds.Tables("DS_TCTN")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KHACH_HANG() As KHACH_HANGDataTable
        Get
            Return Me.tableKHACH_HANG
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property THANH_TOAN() As THANH_TOANDataTable
        Get
            Return Me.tableTHANH_TOAN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DM_HANGHOA() As DM_HANGHOADataTable
        Get
            Return Me.tableDM_HANGHOA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DM_SAISOT() As DM_SAISOTDataTable
        Get
            Return Me.tableDM_SAISOT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DS_CKS() As DS_CKSDataTable
        Get
            Return Me.tableDS_CKS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DS_TCGP() As DS_TCGPDataTable
        Get
            Return Me.tableDS_TCGP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DS_TCTN() As DS_TCTNDataTable
        Get
            Return Me.tableDS_TCTN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSet_HoaDon = CType(MyBase.Clone,DataSet_HoaDon)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("KHACH_HANG")) Is Nothing) Then
                MyBase.Tables.Add(New KHACH_HANGDataTable(ds.Tables("KHACH_HANG")))
            End If
            If (Not (ds.Tables("THANH_TOAN")) Is Nothing) Then
                MyBase.Tables.Add(New THANH_TOANDataTable(ds.Tables("THANH_TOAN")))
            End If
            If (Not (ds.Tables("DM_HANGHOA")) Is Nothing) Then
                MyBase.Tables.Add(New DM_HANGHOADataTable(ds.Tables("DM_HANGHOA")))
            End If
            If (Not (ds.Tables("DM_SAISOT")) Is Nothing) Then
                MyBase.Tables.Add(New DM_SAISOTDataTable(ds.Tables("DM_SAISOT")))
            End If
            If (Not (ds.Tables("DS_CKS")) Is Nothing) Then
                MyBase.Tables.Add(New DS_CKSDataTable(ds.Tables("DS_CKS")))
            End If
            If (Not (ds.Tables("DS_TCGP")) Is Nothing) Then
                MyBase.Tables.Add(New DS_TCGPDataTable(ds.Tables("DS_TCGP")))
            End If
            If (Not (ds.Tables("DS_TCTN")) Is Nothing) Then
                MyBase.Tables.Add(New DS_TCTNDataTable(ds.Tables("DS_TCTN")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableKHACH_HANG = CType(MyBase.Tables("KHACH_HANG"),KHACH_HANGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKHACH_HANG) Is Nothing) Then
                Me.tableKHACH_HANG.InitVars
            End If
        End If
        Me.tableTHANH_TOAN = CType(MyBase.Tables("THANH_TOAN"),THANH_TOANDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTHANH_TOAN) Is Nothing) Then
                Me.tableTHANH_TOAN.InitVars
            End If
        End If
        Me.tableDM_HANGHOA = CType(MyBase.Tables("DM_HANGHOA"),DM_HANGHOADataTable)
        If (initTable = true) Then
            If (Not (Me.tableDM_HANGHOA) Is Nothing) Then
                Me.tableDM_HANGHOA.InitVars
            End If
        End If
        Me.tableDM_SAISOT = CType(MyBase.Tables("DM_SAISOT"),DM_SAISOTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDM_SAISOT) Is Nothing) Then
                Me.tableDM_SAISOT.InitVars
            End If
        End If
        Me.tableDS_CKS = CType(MyBase.Tables("DS_CKS"),DS_CKSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDS_CKS) Is Nothing) Then
                Me.tableDS_CKS.InitVars
            End If
        End If
        Me.tableDS_TCGP = CType(MyBase.Tables("DS_TCGP"),DS_TCGPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDS_TCGP) Is Nothing) Then
                Me.tableDS_TCGP.InitVars
            End If
        End If
        Me.tableDS_TCTN = CType(MyBase.Tables("DS_TCTN"),DS_TCTNDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDS_TCTN) Is Nothing) Then
                Me.tableDS_TCTN.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet_HoaDon"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableKHACH_HANG = New KHACH_HANGDataTable()
        MyBase.Tables.Add(Me.tableKHACH_HANG)
        Me.tableTHANH_TOAN = New THANH_TOANDataTable()
        MyBase.Tables.Add(Me.tableTHANH_TOAN)
        Me.tableDM_HANGHOA = New DM_HANGHOADataTable()
        MyBase.Tables.Add(Me.tableDM_HANGHOA)
        Me.tableDM_SAISOT = New DM_SAISOTDataTable()
        MyBase.Tables.Add(Me.tableDM_SAISOT)
        Me.tableDS_CKS = New DS_CKSDataTable()
        MyBase.Tables.Add(Me.tableDS_CKS)
        Me.tableDS_TCGP = New DS_TCGPDataTable()
        MyBase.Tables.Add(Me.tableDS_TCGP)
        Me.tableDS_TCTN = New DS_TCTNDataTable()
        MyBase.Tables.Add(Me.tableDS_TCTN)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeKHACH_HANG() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTHANH_TOAN() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDM_HANGHOA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDM_SAISOT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDS_CKS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDS_TCGP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDS_TCTN() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DataSet_HoaDon = New DataSet_HoaDon()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class KHACH_HANGDataTable
        Inherits Global.System.Data.TypedTableBase(Of KHACH_HANGRow)
        
        Private columnTEN_HOADON As Global.System.Data.DataColumn
        
        Private columnMAU_HOADON As Global.System.Data.DataColumn
        
        Private columnKYHIEU_HOADON As Global.System.Data.DataColumn
        
        Private columnSO_HOADON As Global.System.Data.DataColumn
        
        Private columnMA_KHACHHANG As Global.System.Data.DataColumn
        
        Private columnTEN_KHACHHANG As Global.System.Data.DataColumn
        
        Private columnMST_KHACHHANG As Global.System.Data.DataColumn
        
        Private columnTEN_DONVI As Global.System.Data.DataColumn
        
        Private columnDIACHI_KHACHHANG As Global.System.Data.DataColumn
        
        Private columnTEL_KHACHHANG As Global.System.Data.DataColumn
        
        Private columnSOTK_NGANHANG As Global.System.Data.DataColumn
        
        Private columnTEN_NGANHANG As Global.System.Data.DataColumn
        
        Private columnHINHTHUC_THANHTOAN As Global.System.Data.DataColumn
        
        Private columnNHANVIEN_BANHANG As Global.System.Data.DataColumn
        
        Private columnKHO_HANGHOA As Global.System.Data.DataColumn
        
        Private columnNGAY_HOADON As Global.System.Data.DataColumn
        
        Private columnTEN_CONGTY As Global.System.Data.DataColumn
        
        Private columnMST_CONGTY As Global.System.Data.DataColumn
        
        Private columnDIACHI_CONGTY As Global.System.Data.DataColumn
        
        Private columnTEL_CONGTY As Global.System.Data.DataColumn
        
        Private columnSOTK_NH_CONGTY As Global.System.Data.DataColumn
        
        Private columnTEN_NH_CONGTY As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "KHACH_HANG"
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
        Public ReadOnly Property TEN_HOADONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEN_HOADON
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MAU_HOADONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAU_HOADON
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KYHIEU_HOADONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKYHIEU_HOADON
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SO_HOADONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSO_HOADON
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MA_KHACHHANGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMA_KHACHHANG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEN_KHACHHANGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEN_KHACHHANG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MST_KHACHHANGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMST_KHACHHANG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEN_DONVIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEN_DONVI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DIACHI_KHACHHANGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIACHI_KHACHHANG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEL_KHACHHANGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEL_KHACHHANG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SOTK_NGANHANGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSOTK_NGANHANG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEN_NGANHANGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEN_NGANHANG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HINHTHUC_THANHTOANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHINHTHUC_THANHTOAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NHANVIEN_BANHANGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNHANVIEN_BANHANG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KHO_HANGHOAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKHO_HANGHOA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NGAY_HOADONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNGAY_HOADON
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEN_CONGTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEN_CONGTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MST_CONGTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMST_CONGTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DIACHI_CONGTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIACHI_CONGTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEL_CONGTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEL_CONGTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SOTK_NH_CONGTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSOTK_NH_CONGTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEN_NH_CONGTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEN_NH_CONGTY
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As KHACH_HANGRow
            Get
                Return CType(Me.Rows(index),KHACH_HANGRow)
            End Get
        End Property
        
        Public Event KHACH_HANGRowChanging As KHACH_HANGRowChangeEventHandler
        
        Public Event KHACH_HANGRowChanged As KHACH_HANGRowChangeEventHandler
        
        Public Event KHACH_HANGRowDeleting As KHACH_HANGRowChangeEventHandler
        
        Public Event KHACH_HANGRowDeleted As KHACH_HANGRowChangeEventHandler
        
    End Class
    
End Class
