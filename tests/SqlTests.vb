' Issue 6: what the programs ask SQL Server (here the stand-in, tests/Support/SqlStandIn.vb) through their own DAO
' class CData_HoadonDT, with the arguments their callers pass.
Public Class SqlTests

    ' Job 2, ZalveLia's Frm_Hopdong "Tải hợp đồng mới": the seller's contract databases from the central database,
    ' then from each the customer's contracts of kinds 1 and 2, dated as Convert(varchar(10), ..., 103) gives.
    <Fact>
    Public Sub Contracts_OfASeller_ComeFromItsContractDatabase()
        Using Sql As New SqlStandIn("Sql_Seed.sql")
            ZalveLia.Module1.MyConnectString_HoaDonDT = Sql.BQ
            Dim Central As New ZalveLia.DAO.CData_HoadonDT
            Assert.True(Central.Connect())
            Dim Servers = Central.ExecuteProcedure_DataTable("Read_HopDongDienTu_Server_Online", {"@MST"}, {"0100000001"}, 0)
            Central.CloseConnect()
            Dim S = Servers.Rows.Cast(Of DataRow).Single()
            Assert.Equal({"hopdong_dientu", "Công ty TNHH Điện tử Bên Bán"}, {CStr(S("TEN_DATA")), CStr(S("TEN_CONGTY"))})

            ZalveLia.Module1.MyConnectString_HoaDonDT = "server=" & S("SERVER") & ";database=" & S("TEN_DATA") & ";trusted_connection=false;uid=" & S("USER_NAME") & ";pwd=" & S("PASSWORD") & ""
            Dim Contracts = New ZalveLia.DAO.CData_HoadonDT().Get_Table_All("HOPDONG_DIENTU", "Convert(varchar(10), NGAY_KY, 103) as NGAY_KY  ,Convert(varchar(10), NGAY_HH, 103) as NGAY_HH  ,KH_KYSO,MST_KH,MA_KH,MA_HD,NOI_DUNG,TONG_TIEN", "LOAI IN (1,2) and (MST_KH =N'0312345678' or MST_KH =N'001234567890')", "NGAY_KY")
            Assert.Equal({"05/03/2026 04/03/2027 True HD01/2026 Cung cấp phần mềm hóa đơn điện tử 15000000", "21/04/2026 20/10/2026 False HD02/2026  2500000"},
                         Contracts.Rows.Cast(Of DataRow).Select(Function(R) String.Join(" ", R("NGAY_KY"), R("NGAY_HH"), R("KH_KYSO"), R("MA_HD"), R("NOI_DUNG"), R("TONG_TIEN"))))
        End Using
    End Sub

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

    ' DorbeRix's update check at start (Main_Hoadon.KiemTra_CapNhat_Hoadon): only e-invoice updates (LOAI_PM 8) with
    ' some content, dated after the given day, count as newer.
    <Fact>
    Public Sub UpdateCheck_FindsOnlyLaterUpdates()
        Using Sql As New SqlStandIn("Sql_Seed.sql", "Sql_Update.sql")
            DorbeRix.Module1.MyConnectString_HoaDonDT = Sql.BQ
            Dim Newer = Function(Ngay As String) New DorbeRix.DAO.CData_HoadonDT().Get_Table_All("CAPNHAT_PHANMEM", "*", "LOAI_PM = 8 and len(NOIDUNG) > 2 " & " and Convert(varchar(8), Ngay, 112) > " & Ngay, "Convert(varchar(8), NGAY, 112),ID").Rows.Cast(Of DataRow).Select(Function(R) CInt(R("ID"))).ToArray()
            Assert.Equal({2, 5}, Newer("20260302"))
            Assert.Empty(Newer("20260701"))
        End Using
    End Sub

    ' DorbeRix's Send_TT_HoaDonDT after signing: UPDATE_KY_HOADON_DOANHNGHIEP marks that buyer's invoice signed.
    <Fact>
    Public Sub SigningStatus_IsSetForThatInvoice()
        Using Sql As New SqlStandIn("Sql_Seed.sql")
            DorbeRix.Module1.MyConnectString_HoaDonDT = Sql.HoaDonDT
            Dim Data As New DorbeRix.DAO.CData_HoadonDT
            Assert.True(Data.Connect())
            Data.ExecuteProcedure_Dataset("UPDATE_KY_HOADON_DOANHNGHIEP", {"@MST_TAO_HD", "@MST_NHAN_HD", "@MAU_HOADON", "@KYHIEU_HOADON", "@SO_HOADON", "@TRANGTHAI_KY"}, {"0100000001", "0312345678", "1", "C26TAA", Format(Val("123"), "00000000"), 1}, 5)
            Data.CloseConnect()
            Dim Status = New DorbeRix.DAO.CData_HoadonDT().Get_Table_All("HOADON_DOANHNGHIEP", "SO_HOADON, TRANGTHAI_KY", "MST_TAO_HD = N'0100000001'", "SO_HOADON")
            Assert.Equal("00000123 1", String.Join(" ", Status.Rows(0).ItemArray))
        End Using
    End Sub
End Class
