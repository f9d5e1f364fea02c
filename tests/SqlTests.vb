' The programs' own DAO class CData_HoadonDT against SQL Server (here the stand-in, tests/Support/SqlStandIn.vb) when
' the server refuses the login.
Public Class SqlTests

    ' A wrong password: Connect gives False, and Get_Table_All shows SQL Server's login error and gives no rows.
    <Fact>
    Public Sub WrongPassword_IsRefusedWithTheLoginError()
        Using Sql As New SqlStandIn("Sql_Seed.sql"), Boxes As New Dialogs
            ZalveLia.Module1.MyConnectString_HoaDonDT = Sql.ConnectionString("hopdong_dientu", "hopdong", "HopDong@2025")
            Dim Data As New ZalveLia.DAO.CData_HoadonDT
            Assert.False(Data.Connect())
            Assert.Equal(0, Data.Get_Table_All("HOPDONG_DIENTU", "MA_HD", "LOAI IN (1,2)", "MA_HD").Rows.Count)
            Assert.Contains(Boxes.Messages, Function(M) M.Contains("Login failed for user 'hopdong'."))
        End Using
    End Sub
End Class
