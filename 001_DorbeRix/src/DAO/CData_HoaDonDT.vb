Imports System.Data.SqlClient

Namespace DAO
Public Class CData_HoadonDT
    Dim DBS As SqlConnection = Nothing

    Public Function Connect() As Boolean
        '----Hàm để kết nối đến cơ sở dữ liệu----------
        Connect = True
        Try
            '----Mở kết nối---
            If Me.DBS Is Nothing Then Me.DBS = New SqlConnection(MyConnectString_HoaDonDT)
            If Me.DBS.State = ConnectionState.Closed Then Me.DBS.Open()
        Catch ex As Exception
            Connect = False
        Finally

        End Try
    End Function

    Function Conection_Name() As SqlConnection
        Return DBS
    End Function

    Public Sub CloseConnect()
        '----Hàm để đóng  kết nối đến cơ sở dữ liệu----------
        Try
            If DBS Is Nothing Then                 '--Nếu DBS chưa mở---
            ElseIf DBS.State = ConnectionState.Open Then  '--Nếu kết nối đang mở--
                DBS.Close()                         '--đóng kết nối---
            End If
        Catch ex As Exception
            End '--kết thúc chương trinh----------
        Finally
        End Try
    End Sub

    '----------Thao tác dữ liệu------------------------
    Public Function ExecuteQuerry_DataReader(ByVal SQL As String) As SqlDataReader
        '/// hàm để thực hiện truy vấn select và trả về kết qủa là kiểu datareader.
        Dim DTReader As SqlDataReader
        Try
            Dim CMD As New SqlCommand(SQL, DBS)
            DTReader = CMD.ExecuteReader
        Catch ex As Exception
            MessageBox.Show(ex.Message, TieuDe_ElroRexPro)
            Return Nothing
        End Try
        Return DTReader
    End Function

    Public Function ExecuteProcedure_DataReader(ByVal SQL As String) As SqlDataReader
        '/// hàm để thực hiện truy vấn select và trả về kết qủa là kiểu datareader.
        Dim DTReader As SqlDataReader
        Try
            Dim CMD As New SqlCommand
            CMD.CommandText = SQL
            CMD.CommandType = CommandType.StoredProcedure
            CMD.Connection = DBS
            DTReader = CMD.ExecuteReader
        Catch ex As Exception
            MessageBox.Show(ex.Message, TieuDe_ElroRexPro)
            Return Nothing
        End Try
        Return DTReader
    End Function

    Public Function ExecuteQuery_Dataset(ByVal strSelect As String) As DataSet
        'HÀM NÀY DÙNG ĐỂ THỰC HIỆN TRUY VẤN DỮ LIỆU
        Dim ds As New DataSet
        Dim myComm As New SqlCommand
        myComm.Connection = DBS
        Dim da As New SqlDataAdapter(strSelect, DBS)
        Try
            da.Fill(ds)
        Catch ex As SqlException
            MessageBox.Show(ex.ToString)
        End Try
        Return ds
    End Function

    Public Function ExecuteProcedure_Dataset(ByVal procedure_name As String, ByVal Name() As String, ByVal Value() As String, ByVal Tongbien As Byte) As DataSet
        'HÀM NÀY DÙNG ĐỂ THỰC HIỆN TRUY VẤN DỮ LIỆU
        'Pha 1: Xac dinh đối tượng
        Dim ds As New DataSet
        Dim Command As New SqlCommand
        Command.Connection = DBS
        Command.CommandType = CommandType.StoredProcedure
        Command.CommandText = procedure_name
        Dim i As Integer
        'pha 2: Xac dinh tham sô
        For i = 0 To Tongbien
            Command.Parameters.AddWithValue(Name(i), Value(i))
        Next i
        'pha 3: thực hiện truy van

        Try
            Dim da As New SqlDataAdapter(Command)
            da.Fill(ds)
        Catch ex As SqlException
            MessageBox.Show(ex.ToString, TieuDe_ElroRexPro, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        'pha 4: Tra kết quả
        Return ds
    End Function

    Public Function ExecuteProcedure_None(ByVal procedure_name As String, ByVal Name() As String, ByVal Value() As String, ByVal Tongbien As Byte) As Double
        'HÀM NÀY DÙNG ĐỂ THỰC HIỆN TRUY VẤN DỮ LIỆU
        'Pha 1: Xac dinh đối tượng

        Dim Command As New SqlCommand
        Command.Connection = DBS
        Command.CommandType = CommandType.StoredProcedure
        Command.CommandText = procedure_name
        Dim i As Integer
        'pha 2: Xac dinh tham sô
        For i = 0 To Tongbien
            Command.Parameters.AddWithValue(Name(i), Value(i))
        Next i
        'pha 3: thực hiện truy van

        Try
            ExecuteProcedure_None = Command.ExecuteScalar
        Catch ex As Exception
            ExecuteProcedure_None = 0
        End Try

    End Function

    Public Function ExecuteProcedure_DataTable(ByVal strSelect As String, ByVal Name() As String, ByVal Value() As String, ByVal Tongbien As Byte) As DataTable
        'HÀM NÀY DÙNG ĐỂ THỰC HIỆN TRUY VẤN DỮ LIỆU
        Dim Tbl As New DataTable
        'Pha 1: Xac dinh đối tượng
        Try
            Tbl = ExecuteProcedure_Dataset(strSelect, Name, Value, Tongbien).Tables(0)
        Catch ex As Exception
        End Try
        'pha 2: Xac dinh tham sô
        'pha 3: thực hiện truy van
        'pha 4: Tra kết quả
        Return Tbl
    End Function

    Public Function ExecuteProcedure_Dataset1(ByVal procedure_name As String) As DataSet
        'HÀM NÀY DÙNG ĐỂ THỰC HIỆN TRUY VẤN DỮ LIỆU
        'Pha 1: Xac dinh đối tượng
        Dim ds As New DataSet
        Dim Command As New SqlCommand
        Command.Connection = DBS
        Command.CommandType = CommandType.StoredProcedure
        Command.CommandText = procedure_name
        'pha 2: Xac dinh tham sô
        Dim Da As New SqlDataAdapter(Command)
        'pha 3: thực hiện truy van
        Try
            Da.Fill(ds)
        Catch ex As SqlException
            MessageBox.Show(ex.ToString)
        End Try
        'pha 4: Tra kết quả
        Return ds
    End Function

    Public Function ExecuteProcedure_DataTable1(ByVal strSelect As String) As DataTable
        'HÀM NÀY DÙNG ĐỂ THỰC HIỆN TRUY VẤN DỮ LIỆU
        Dim ds As DataSet = ExecuteProcedure_Dataset1(strSelect)
        If ds.Tables.Count = 0 Then Return New DataTable
        Return ds.Tables(0)
    End Function

    Public Function ExecuteQuery_DataTable(ByVal strSelect As String) As DataTable
        'HÀM NÀY DÙNG ĐỂ THỰC HIỆN TRUY VẤN DỮ LIỆU
        Dim ds As DataSet = ExecuteQuery_Dataset(strSelect)
        If ds.Tables.Count = 0 Then Return New DataTable
        Return ds.Tables(0)
    End Function

    Public Function ExecuteNonQuerry(ByVal Sql As String) As Integer
        '/// hàm để thực hiện truy vấn Insert, Update, Delete
        Try
            Dim CMD As New SqlCommand(Sql, DBS)
            Return CMD.ExecuteNonQuery
        Catch ex As Exception
            MessageBox.Show(ex.Message, TieuDe_ElroRexPro)
            Return 0
        End Try
    End Function

    Protected Sub ThucHien_Query(ByVal SQL As String)
        '/// Hàm dùng để thực các truy vấn sử dụng trong giao tác 

        ExecuteNonQuerry(SQL)
    End Sub

    Public Function UpdateStoreQuerry(ByVal Sql As String, ByVal Name() As String, ByVal Value() As String, ByVal Tongbien As Byte) As Integer
        '/// hàm để thực hiện truy vấn Insert, Update, Delete
        Dim Command As SqlCommand
        Dim i As Byte
        Try
            Command = New SqlCommand
            Command.Connection = DBS
            Command.CommandType = CommandType.StoredProcedure
            Command.CommandText = Sql
            For i = 0 To Tongbien
                Command.Parameters.AddWithValue(Name(i), Value(i))
            Next
            UpdateStoreQuerry = Command.ExecuteNonQuery
        Catch ex As Exception
            MessageBox.Show(ex.Message, TieuDe_ElroRexPro)
        End Try

    End Function

    Public Function Update_Querry(ByVal Sql As String) As Integer
        '/// hàm để thực hiện truy vấn Insert, Update, Delete 
        Try
            Dim Command As New SqlCommand
            Command.Connection = DBS
            Command.CommandType = CommandType.Text
            Command.CommandText = Sql
            Update_Querry = Command.ExecuteNonQuery
        Catch ex As Exception
            MessageBox.Show(ex.Message, TieuDe_ElroRexPro)

        End Try
    End Function

    Public Function AddNewStoreQuerry(ByVal Sql As String, ByVal Name() As String, ByVal Value() As String, ByVal Tongbien As Byte) As String
        '/// hàm để thực hiện truy vấn Insert và trả về giá trị của cột identity (giá trị tự tăng) mà table insert.
        Dim Command As New SqlCommand
        Dim i As Byte
        AddNewStoreQuerry = ""
        Try
            '--Truyền tham số cho thủ tục--
            Command.Connection = DBS
            Command.CommandType = CommandType.StoredProcedure
            Command.CommandText = Sql
            For i = 0 To Tongbien
                Command.Parameters.AddWithValue(Name(i), Value(i))
            Next
            AddNewStoreQuerry = Command.ExecuteScalar
        Catch ex As Exception
            MessageBox.Show(ex.Message, TieuDe_ElroRexPro)
        End Try
    End Function

    Public Function Get_Table_All(ByVal Tabl As String, ByVal Field As String, ByVal Sql As String, ByVal Order1 As String) As DataTable
        '--  Lấy tất cả từ table--
        Connect()
        Get_Table_All = New DataTable
        Dim Parr(3) As String, Value(3) As String
        Parr(0) = "@Field" : Parr(1) = "@Where" : Parr(2) = "@Order" : Parr(3) = "@Tbl"
        Value(0) = Field : Value(1) = Sql : Value(2) = Order1 : Value(3) = Tabl
        Try
            Get_Table_All = ExecuteProcedure_DataTable("Select_All_Table", Parr, Value, 3)
        Catch ex As Exception
            Debug.Print("")
        End Try
        CloseConnect()
    End Function

    Public Function Get_Table_DK(ByVal Tabl As String, ByVal Sql As String) As DataTable
        '-- Hàm thực hiện thủ tục lấy tất cả từ table theo dk query_where--
        Connect()
        Get_Table_DK = New DataTable
        Dim Parr(0) As String, Value(0) As String
        Parr(0) = "@query_where"
        Value(0) = Sql
        Get_Table_DK = ExecuteProcedure_DataTable(Tabl, Parr, Value, 0)
        CloseConnect()
    End Function

    Public Function Excute_StoreNone(ByVal Tabl As String, ByVal Field As String, ByVal Sql As String, ByVal Order1 As String) As Long
        Connect()
        Dim Parr(2) As String, Value(2) As String
        Parr(0) = "@Field" : Parr(1) = "@Where" : Parr(2) = "@Order"
        Value(0) = Field : Value(1) = Sql : Value(2) = Order1
        Excute_StoreNone = ExecuteProcedure_None(Tabl, Parr, Value, 2)
        CloseConnect()
    End Function

    Public Function Delete_Table_All(ByVal Tabl As String, ByVal Sql_DK As String) As Long
        Connect()
        Dim Parr(2) As String, Value(2) As String
        Parr(0) = "@Tbl" : Parr(1) = "@Where"
        Value(0) = Tabl : Value(1) = Sql_DK
        Delete_Table_All = ExecuteProcedure_None("Delete_Table_All", Parr, Value, 1)
        CloseConnect()
    End Function

    Public Function Exit_Table_Drop(ByVal TenStore As String, ByVal TenBang As String) As Long
        Connect()
        Dim Parr(0) As String, Value(0) As String
        Parr(0) = "@NameTbl"
        Value(0) = TenBang
        Exit_Table_Drop = ExecuteProcedure_None(TenStore, Parr, Value, 0)
        CloseConnect()
    End Function

    Public Function Update_Tbl(ByVal TenStore As String, ByVal TenBang As String, ByVal FielStr As String, ByVal DK As String) As Integer
        Connect()
        Dim Parr(2) As String, Value(2) As String
        Parr(0) = "@Tbl" : Parr(1) = "@Field" : Parr(2) = "@Where"
        Value(0) = TenBang : Value(1) = FielStr : Value(2) = DK
        Update_Tbl = UpdateStoreQuerry(TenStore, Parr, Value, 2)
        CloseConnect()
    End Function

    Public Function Copy_Table(ByVal TenStore As String, ByVal TenBang As String, ByVal BangDich As String) As Integer
        Connect()
        Dim Parr(1) As String, Value(1) As String
        Parr(0) = "@Nametbl" : Parr(1) = "@Nametbl2"
        Value(0) = TenBang : Value(1) = BangDich
        Copy_Table = UpdateStoreQuerry(TenStore, Parr, Value, 1)
        CloseConnect()
    End Function

End Class
End Namespace
