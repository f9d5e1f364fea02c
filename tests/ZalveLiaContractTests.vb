' ZalveLia: the contract list of "Thông tin hợp đồng điện tử" (Frm_Hopdong) from the main window: the
' cached list, reloading it from the central server and the seller's contract databases (the SQL Server stand-in with
' tests/Data/ZalveLia_Seed.sql), details, delete, notes and search.
Imports System.IO
Imports ZalveLia

<Collection("ZalveLia")>
Public Class ZalveLiaContractTests
    Inherits ZalveLiaCase

    Private Const Seller As String = "0100000003", OtherSeller As String = "0100109106"

    ' Logs in and clicks "Thông tin hợp đồng điện tử".
    Private Function OpenList() As Frm_Hopdong
        Dim Main = Login()
        Main.Cmd_TT_HopDong.PerformClick()
        Dim List = Shown(Of Frm_Hopdong)()
        Assert.Same(Main, List.MdiParent)
        Return List
    End Function

    ' A contract cache as "Tải hợp đồng mới" writes it, rows in the given order (ID = position).
    Private Function Cache(ParamArray Contracts() As String) As String
        Dim T As New DataTable("Table_HopDong")
        For Each C In {"ID", "NGAY_TAO", "NGAY_HD", "NGAY_HH", "SO_HD", "MST_TAO_HD", "DN_TAO_HD", "NOI_DUNG", "TONG_TIEN", "GHI_CHU", "DA_KY", "MA_HD", "TEN_DATA"}
            T.Columns.Add(C, GetType(String))
        Next
        For I = 0 To Contracts.Length - 1
            Dim C = Contracts(I).Split(" "c)
            Dim D = Date.ParseExact(C(0), "dd/MM/yyyy", Nothing)
            T.Rows.Add(I.ToString(), D.ToString("yyyyMMdd"), C(0), D.AddYears(1).ToString("dd/MM/yyyy"), C(1), Seller, "Công ty TNHH Bên Bán", "Nội dung " & C(1), "1500000", "", If(C.Length > 2, "OK", ""), C(1).Replace("/", "_"), "hopdong_dientu")
        Next
        Dim F = Path.Combine(Bin, "DATABASE", Mst, "DULIEU_HOPDONG_" & Seller & ".xml")
        Directory.CreateDirectory(Path.GetDirectoryName(F))
        T.WriteXml(F)
        Return F
    End Function

    Private Shared Function Column(ByVal List As Frm_Hopdong, ByVal Field As String) As String()
        Return Enumerable.Range(0, List.GridView1.RowCount).Select(Function(R) CStr(List.GridView1.GetRowCellValue(R, Field))).ToArray()
    End Function

    Private Shared Function CachedRows(ByVal File As String) As String()
        Dim Ds As New DataSet
        Ds.ReadXml(File)
        Return Ds.Tables(0).Rows.Cast(Of DataRow).Select(Function(R) CStr(R("SO_HD") & " " & R("GHI_CHU"))).ToArray()
    End Function

    ' A cache whose order differs from the list's (newest first, then by number).
    Private Function ThreeContracts() As String
        Registered()
        Write_Str("HOPDONG_DIENTU", "BENBAN", Seller, File_Config)
        Return Cache("05/03/2026 HD01/2026 OK", "21/04/2026 HD03/2026", "21/04/2026 HD02/2026")
    End Function

    ' The list shows the cache of the seller in CONFIG.INI's BENBAN (0123456789 without one); typing another
    ' seller MST shows that seller's cache, empty when it has none.
    <Fact>
    Public Sub List_ShowsTheCacheOfTheSellerInTheBox()
        ThreeContracts()
        Dim List = OpenList()
        Assert.Equal(Seller, List.Txt_MST_Ban.EditValue)
        Assert.Equal({"HD02/2026", "HD03/2026", "HD01/2026"}, Column(List, "SO_HD"))
        List.Txt_MST_Ban.EditValue = OtherSeller
        Assert.Equal(0, List.GridView1.RowCount)
        List.Txt_MST_Ban.EditValue = Seller
        Assert.Equal(3, List.GridView1.RowCount)

        List.Cmd_Tool_Thoat.PerformClick()
        Write_Str("HOPDONG_DIENTU", "BENBAN", "", File_Config)
        Shown(Of Main_Hoadon).Cmd_TT_HopDong.PerformClick()
        Assert.Equal("0123456789", Shown(Of Frm_Hopdong).Txt_MST_Ban.EditValue)
    End Sub

    ' "Tải hợp đồng mới" reads, from every contract database the central server lists for the seller, the
    ' contracts of kinds 1 and 2 whose customer is the login MST or its CCCD; one with the same date and number in
    ' two databases is kept once, under the later database; "Đã ký" from KH_KYSO; the cache is rewritten. A seller
    ' the server does not know gives an empty list and no cache.
    <Fact>
    Public Sub Reload_ReadsEveryDatabaseOfTheSellerAndMergesDuplicates()
        Using Sql As New SqlStandIn("ZalveLia_Seed.sql")
            Write_Str("CONECTDATA", "MyConnectString_BQ", Sql.BQ, File_Config)
            Dim File = ThreeContracts()
            Dim List = OpenList()
            List.Cmd_Them_HD.PerformClick()
            Assert.Empty(Boxes.Messages)
            Assert.Equal({"HD05/2026 15/06/2026  hopdong_dientu_2 Bảo trì",
                          "HD02/2026 22/04/2026  hopdong_dientu_2 Phụ lục",
                          "HD02/2026 21/04/2026  hopdong_dientu ",
                          "HD01/2026 05/03/2026 OK hopdong_dientu_2 Cung cấp phần mềm"},
                         Enumerable.Range(0, List.GridView1.RowCount).Select(Function(R) String.Join(" ", {"SO_HD", "NGAY_HD", "DA_KY", "TEN_DATA", "NOI_DUNG"}.Select(Function(F) List.GridView1.GetRowCellValue(R, F)))))
            Assert.Equal({"HD01/2026 ", "HD02/2026 ", "HD05/2026 ", "HD02/2026 "}, CachedRows(File))

            List.Txt_MST_Ban.EditValue = OtherSeller
            List.Cmd_Them_HD.PerformClick()
            Assert.Equal(0, List.GridView1.RowCount)
            Assert.False(IO.File.Exists(File.Replace(Seller, OtherSeller)))
        End Using
    End Sub

    ' Without a CCCD registered for the login MST, only the contracts made out to the MST are read.
    <Fact>
    Public Sub Reload_WithoutCccdReadsOnlyTheMstsContracts()
        Using Sql As New SqlStandIn("ZalveLia_Seed.sql")
            Write_Str("CONECTDATA", "MyConnectString_BQ", Sql.BQ, File_Config)
            Write_Str("HOPDONG_DIENTU", "BENBAN", Seller, File_Config)
            Registered(WithCccd:=False)
            Dim List = OpenList()
            List.Cmd_Them_HD.PerformClick()
            Assert.Equal({"HD05/2026", "HD02/2026", "HD01/2026"}, Column(List, "SO_HD"))
            Assert.Equal("hopdong_dientu_2", List.GridView1.GetRowCellValue(1, "TEN_DATA"))
        End Using
    End Sub

    ' A search text left in the find panel hides no contract from the duplicate check: each is listed and saved once.
    <Fact>
    Public Sub Reload_WithASearchTextMergesDuplicates()
        Using Sql As New SqlStandIn("ZalveLia_Seed.sql")
            Write_Str("CONECTDATA", "MyConnectString_BQ", Sql.BQ, File_Config)
            Dim File = ThreeContracts()
            Dim List = OpenList()
            List.Cmd_TimKiem.PerformClick()
            List.GridControl1.Controls.OfType(Of Panel).Where(Function(P) P.Visible).SelectMany(Function(P) P.Controls.OfType(Of TextBox)).Single().Text = "HD02"
            List.Cmd_Them_HD.PerformClick()
            Assert.Equal({"HD01/2026 ", "HD02/2026 ", "HD05/2026 ", "HD02/2026 "}, CachedRows(File))
            Assert.Equal({"HD05/2026", "HD02/2026", "HD02/2026", "HD01/2026"}, Column(List, "SO_HD"))
        End Using
    End Sub

    ' With the central server out of reach (a closed port) the reload keeps the cached list and its file.
    <Fact>
    Public Sub Reload_WithoutTheServerKeepsTheCache()
        Dim Free As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        Free.Start()
        Write_Str("CONECTDATA", "MyConnectString_BQ", "server=127.0.0.1," & CType(Free.LocalEndpoint, Net.IPEndPoint).Port & ";database=qlkh_banquyen;trusted_connection=false;uid=banquyen;pwd=BanQuyen@2026;Connect Timeout=5", File_Config)
        Free.Stop()
        Dim File = ThreeContracts()
        Dim List = OpenList()
        List.Cmd_Them_HD.PerformClick()
        Assert.Equal({"HD02/2026", "HD03/2026", "HD01/2026"}, Column(List, "SO_HD"))
        Assert.True(IO.File.Exists(File))
    End Sub

    ' "Chi tiết hợp đồng" shows the focused contract in the detail dialog; with no row nothing opens.
    <Fact>
    Public Sub Details_ShowTheFocusedContract()
        ThreeContracts()
        Dim List = OpenList()
        List.GridView1.FocusedRowHandle = 2
        Dim Seen As String() = Nothing
        Boxes.OnForm(Of Frm_Add_Hopdong)(Sub(F)
                                             Seen = {F.Txt_SoHD.Text, F.Txt_NgayKy.Text, F.Txt_NgayHH.Text, F.Txt_MST_Ban.Text, F.Txt_Ten_Ban.Text, F.Txt_NoiDung.Text, F.Txt_TongTien.Text, F.Chk_DaKy.Checked.ToString(), F.Txt_GhiChu.Text, F.Txt_Data.Text}
                                             F.Cmd_Thoat.PerformClick()
                                         End Sub)
        List.Cmd_Chitiet.PerformClick()
        Assert.Equal({"HD01/2026", "05/03/2026", "05/03/2027", Seller, "Công ty TNHH Bên Bán", "Nội dung HD01/2026", "1.500.000", "True", "", "hopdong_dientu"}, Seen)

        Seen = Nothing
        Boxes.OnForm(Of Frm_Add_Hopdong)(Sub(F)
                                             Seen = {}
                                             F.Cmd_Thoat.PerformClick()
                                         End Sub)
        List.Txt_MST_Ban.EditValue = OtherSeller
        List.Cmd_Chitiet.PerformClick()
        Dialogs.Pump(Function() Seen IsNot Nothing, 1)
        Assert.Null(Seen)
    End Sub

    ' "Xóa hợp đồng" asks first; No keeps the contract, Yes takes it out of the list and the cache.
    <Fact>
    Public Sub Delete_AfterYesRemovesTheFocusedContract()
        Dim File = ThreeContracts()
        Dim List = OpenList()
        Boxes.Answers.Enqueue(DialogResult.No)
        List.Cmd_Xoa_HD.PerformClick()
        Assert.Equal({"Bạn có chắc chắn xóa hợp đồng điện tử này không?"}, Boxes.Messages)
        Assert.Equal(3, List.GridView1.RowCount)
        Boxes.Answers.Enqueue(DialogResult.Yes)
        List.Cmd_Xoa_HD.PerformClick()
        Assert.Equal({"HD03/2026", "HD01/2026"}, Column(List, "SO_HD"))
        Assert.Equal({"HD01/2026 ", "HD03/2026 "}, CachedRows(File))
    End Sub

    ' A note typed into "Ghi chú" is saved to that contract in the cache, and shows when the list reopens.
    <Fact>
    Public Sub Note_IsSavedToTheCacheAndShownAgain()
        Dim File = ThreeContracts()
        Dim List = OpenList()
        Dim Grid = List.GridControl1.Controls.OfType(Of DataGridView).Single()
        Grid.CurrentCell = Grid.Rows(0).Cells("GHI_CHU")
        Grid.BeginEdit(True)
        Grid.EditingControl.Text = "Đã nhận bản gốc"
        Grid.EndEdit()
        Assert.Equal({"HD01/2026 ", "HD03/2026 ", "HD02/2026 Đã nhận bản gốc"}, CachedRows(File))

        List.Cmd_Tool_Thoat.PerformClick()
        Shown(Of Main_Hoadon).Cmd_TT_HopDong.PerformClick()
        Assert.Equal({"Đã nhận bản gốc", "", ""}, Column(Shown(Of Frm_Hopdong), "GHI_CHU"))
    End Sub

    ' "Tìm kiếm" shows the find panel, whose text filters the rows.
    <Fact>
    Public Sub Search_FiltersTheRows()
        ThreeContracts()
        Dim List = OpenList()
        List.Cmd_TimKiem.PerformClick()
        Dim Find = List.GridControl1.Controls.OfType(Of Panel).Where(Function(P) P.Visible).SelectMany(Function(P) P.Controls.OfType(Of TextBox)).Single()
        Find.Text = "21/04"
        Assert.Equal({"HD02/2026", "HD03/2026"}, Column(List, "SO_HD"))
        Find.Text = "HD01"
        Assert.Equal({"HD01/2026"}, Column(List, "SO_HD"))
    End Sub
End Class
