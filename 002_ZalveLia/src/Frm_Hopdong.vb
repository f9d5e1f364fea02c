Imports ZalveLia.DAO
Public Class Frm_Hopdong
    ''' <summary>
    ''' Path of the XML cache for the current seller code, built from the application folder,
    ''' MST_CongTy and Txt_MST_Ban. InitGrid and Load_Hopdong rebuild it, and the cell-edit and
    ''' delete handlers write Tbl_HD back to it.
    ''' </summary>
    Dim File_HopDong As String
    Dim TenCongTy_TaoHD As String
    Dim DBS As SqlClient.SqlConnection = Nothing
    Dim MyStr1 As String
    ''' <summary>
    ''' Table bound to GridControl1. InitGrid either reads it from the cache file or keeps the
    ''' cleared previous one, while Load_Hopdong replaces it with a freshly built table.
    ''' </summary>
    Dim Tbl_HD As DataTable
    ''' <summary>
    ''' Stays True until the form's Load handler has set Txt_MST_Ban, so the EditValueChanged that
    ''' this raises returns from InitGrid at once instead of loading a cache for a half-set code.
    ''' </summary>
    Dim LanDau As Boolean = True
    ''' <summary>
    ''' Reloads the grid from the cache file of the current seller code. Each step has its own Try,
    ''' so a failure in one step, such as Tbl_HD still being Nothing, does not stop the later ones.
    ''' When no file exists, the grid keeps the previous table emptied of rows but with its columns.
    ''' </summary>
    Sub InitGrid()
        If LanDau = True Then Exit Sub
        Dim Kq As Boolean
        ' A blank seller code falls back to the default, so the file name always has a code part,
        ' for example "DULIEU_HOPDONG_0123456789.xml".
        If Trim$(Txt_MST_Ban.EditValue) = "" Then Txt_MST_Ban.EditValue = "0123456789"
        Try
            ' Clearing first means a code without a cache shows no rows left over from the
            ' previous code. When Tbl_HD is Nothing the call throws, and the exception is ignored.
            Tbl_HD.Clear()
        Catch ex As Exception

        End Try

        Try
            Dim ds As New DataSet
            File_HopDong = My.Application.Info.DirectoryPath & "\DATABASE\" & MST_CongTy & "\DULIEU_HOPDONG_" & Txt_MST_Ban.EditValue & ".xml"


            ' Dir returns an empty string when nothing matches, so Kq is True only when the cache
            ' file exists.
            Kq = Dir(File_HopDong) <> ""
            If Kq = True Then
                ds.ReadXml(File_HopDong)
                ' The first table of the DataSet becomes the grid source. Its columns are the ones
                ' Load_Hopdong wrote with WriteXml.
                Tbl_HD = ds.Tables(0)
                ds.Dispose()
            End If
        Catch ex As Exception

        End Try

        Try
            ' Every column is stored as String, so SO_HD sorts as text, with "10" before "9".
            Tbl_HD.DefaultView.Sort = "SO_HD"
            GridControl1.DataSource = Tbl_HD
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Cmd_Thoat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Dispose()
    End Sub


    ''' <summary>
    ''' Reads the seller code from key BENBAN of section HOPDONG_DIENTU in the config file. Because
    ''' LanDau is still True, setting EditValue does not trigger a load. The flag is cleared only
    ''' after the captions and formats are set, and the grid is then loaded once.
    ''' </summary>
    Private Sub Frm_Hopdong_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Txt_MST_Ban.EditValue = Trim$(Getini_Str("HOPDONG_DIENTU", "BENBAN", File_Config))
        If Trim$(Txt_MST_Ban.EditValue) = "" Then Txt_MST_Ban.EditValue = "0123456789"
        ' The identity number part is appended only when MaCCCD_CongTy is not blank.
        Lbl_TenCongTy.Caption = MST_CongTy + " : " + Ten_CongTy + IIf(Trim(MaCCCD_CongTy) = "", "", " : Số định danh " + MaCCCD_CongTy)
        ApplyNumericFormat(GridView1.Columns("TONG_TIEN"), "n0")
        ApplyDateFormat(GridView1.Columns("NGAY_HD"))
        Cmd_Them_HD.Caption = "Tải hợp đồng mới"
        LanDau = False
        Call InitGrid()
    End Sub


    Private Sub Cmd_Tool_Thoat_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles Cmd_Tool_Thoat.ItemClick
        Me.Dispose()
    End Sub


    Private Sub Cmd_TimKiem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles Cmd_TimKiem.ItemClick
        GridView1.ShowFindPanel()
    End Sub
    Private Sub Cmd_Chitiet_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles Cmd_Chitiet.ItemClick
        ' A negative handle means no data row is focused, so there is no TEN_DATA to open.
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        ' The database name reaches Frm_Add_Hopdong only through this shared variable. It must be
        ' set before ThamSo and ShowDialog run.
        Ten_Database_HopDongDientu = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "TEN_DATA")
        Frm_Add_Hopdong.ThamSo()
        Frm_Add_Hopdong.ShowDialog(Me)
    End Sub
    Private Sub GridView1_CellValueChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        Try
            ' The edited value is copied into the DataRow, and then the whole table is rewritten
            ' to the cache on every edit. If the write fails, the change stays only in memory.
            GridView1.GetDataRow(GridView1.FocusedRowHandle).Item(e.Column.FieldName) = e.Value
            Tbl_HD.WriteXml(File_HopDong)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Deletes the focused contract from the cache after a Yes answer. The earlier handle is kept
    ''' so that focus can be moved back by that offset after the grid is rebound.
    ''' </summary>
    Private Sub Cmd_Xoa_HD_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles Cmd_Xoa_HD.ItemClick
        Dim Tmp As Integer
        Dim Kq As Integer
        Try
            If GridView1.FocusedRowHandle < 0 Then Exit Sub
            Kq = MsgBox("Bạn có chắc chắn xóa hợp đồng điện tử này không?", (MsgBoxStyle.YesNo + MsgBoxStyle.Question), TieuDe_ElroRexPro)
            If Kq = vbNo Then Exit Sub
            Tmp = GridView1.FocusedRowHandle
            GridView1.GetDataRow(GridView1.FocusedRowHandle).Delete()
            Tbl_HD.WriteXml(File_HopDong)
            GridControl1.DataSource = Tbl_HD
            GridView1.MoveBy(Tmp)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Cmd_Them_HD_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles Cmd_Them_HD.ItemClick
        Call Load_Hopdong()
    End Sub
    ''' <summary>
    ''' Rebuilds the cache from the servers. A stored procedure on the main database lists, for the
    ''' seller code, the contract databases with their server and login. Each listed database is
    ''' queried for contracts whose customer is this company. Rows not yet in Tbl_HD are added, and
    ''' the table is written and reloaded through InitGrid.
    ''' </summary>
    Private Sub Load_Hopdong()
        Try
            File_HopDong = My.Application.Info.DirectoryPath & "\DATABASE\" & MST_CongTy & "\DULIEU_HOPDONG_" & Txt_MST_Ban.EditValue & ".xml"
            Create_Dir(File_HopDong)
            Tbl_HD = New DataTable
            GridControl1.DataSource = Tbl_HD
            Try
                Tbl_HD.TableName = "Table_HopDong"
                Tbl_HD.Columns.Add("ID", GetType(String))
                Tbl_HD.Columns.Add("NGAY_TAO", GetType(String))
                Tbl_HD.Columns.Add("NGAY_HD", GetType(String))
                Tbl_HD.Columns.Add("NGAY_HH", GetType(String))
                Tbl_HD.Columns.Add("SO_HD", GetType(String))
                Tbl_HD.Columns.Add("MST_TAO_HD", GetType(String))
                Tbl_HD.Columns.Add("DN_TAO_HD", GetType(String))
                Tbl_HD.Columns.Add("NOI_DUNG", GetType(String))
                Tbl_HD.Columns.Add("TONG_TIEN", GetType(String))
                Tbl_HD.Columns.Add("GHI_CHU", GetType(String))
                Tbl_HD.Columns.Add("DA_KY", GetType(String))
                Tbl_HD.Columns.Add("MA_HD", GetType(String))
                ' Cmd_Chitiet reads this column to pass the database name on.
                Tbl_HD.Columns.Add("TEN_DATA", GetType(String)) ' tên cơ sở dữ liệu chứa hợp đồng
            Catch ex As Exception

            End Try


            Dim CData_HoadonDT = New CData_HoadonDT
            Dim MyP(0 To 0), MyV(0 To 0), Ma_HD As String
            Dim iCount As Integer = 0
            Dim DaTao As Boolean = False
            Dim RowHandle As Integer = 0
            MyP(0) = "@MST"
            MyV(0) = Trim$(Txt_MST_Ban.EditValue)
            ' Blanking the name ensures the first row of M_TABLE always counts as a new database.
            Ten_Database_HopDongDientu = ""
            MyConnectString_HOPDONG = ""
            TenCongTy_TaoHD = ""
            GridView1.ActiveFilter.Clear()
            GridView1.ClearFindFilter()
            GridView1.OptionsView.ShowAutoFilterRow = True
            GridView1.FocusedColumn = GridView1.Columns("MST_TAO_HD")
            GridView1.Focus()


            MyConnectString_HoaDonDT = MyConnectString_BQ
            If CData_HoadonDT.Connect() = True Then
                ' The old cache is deleted only after the main connection succeeds.
                If Dir(File_HopDong) <> "" Then Kill(File_HopDong)
                Dim M_TABLE As DataTable = CData_HoadonDT.ExecuteProcedure_DataTable("Read_HopDongDienTu_Server_Online", MyP, MyV, 0)
                If M_TABLE.Rows.Count <> 0 Then
                    For i = 0 To M_TABLE.Rows.Count - 1
                        '========Tạo thông tin datasource hợp đồng====================
                        If Ten_Database_HopDongDientu <> M_TABLE.Rows(i).Item("TEN_DATA") Then
                            Ten_Database_HopDongDientu = M_TABLE.Rows(i).Item("TEN_DATA")
                            TenCongTy_TaoHD = M_TABLE.Rows(i).Item("TEN_CONGTY")
                            ' The string uses SQL login from the row's SERVER, USER_NAME and
                            ' PASSWORD columns.
                            MyConnectString_HOPDONG = "server=" & M_TABLE.Rows(i).Item("SERVER") & ";database=" & Ten_Database_HopDongDientu & ";trusted_connection=false;uid=" & M_TABLE.Rows(i).Item("USER_NAME") & ";pwd=" & M_TABLE.Rows(i).Item("PASSWORD") & ""
                            If Trim(MyConnectString_HOPDONG) = "" Then MsgBox("Không tìm thấy MST Doanh nghiệp tạo hợp đồng điện tử.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, Text) : Exit Sub
                            MyConnectString_HoaDonDT = MyConnectString_HOPDONG
                            Dim obj As New CData_HoadonDT
                            Dim M_TABLE1 As DataTable
                            If Trim(MaCCCD_CongTy) <> "" Then
                                ' The query takes contracts of LOAI 1 or 2 whose MST_KH is the
                                ' company code or, when it is set, its identity number. Single
                                ' quotes are doubled so each value stays inside its N'...'
                                ' literal. Style 103 formats the dates as dd/mm/yyyy text.
                                M_TABLE1 = obj.Get_Table_All("HOPDONG_DIENTU", "Convert(varchar(10), NGAY_KY, 103) as NGAY_KY  ,Convert(varchar(10), NGAY_HH, 103) as NGAY_HH  ,KH_KYSO,MST_KH,MA_KH,MA_HD,NOI_DUNG,TONG_TIEN", "LOAI IN (1,2) and (MST_KH =N'" & Replace(Trim$(MST_CongTy), "'", "''") & "' or MST_KH =N'" & Replace(Trim(MaCCCD_CongTy), "'", "''") & "')", "NGAY_KY")
                            Else
                                M_TABLE1 = obj.Get_Table_All("HOPDONG_DIENTU", "Convert(varchar(10), NGAY_KY, 103) as NGAY_KY  ,Convert(varchar(10), NGAY_HH, 103) as NGAY_HH  ,KH_KYSO,MST_KH,MA_KH,MA_HD,NOI_DUNG,TONG_TIEN", "LOAI IN (1,2) and (MST_KH =N'" & Replace(Trim$(MST_CongTy), "'", "''") & "')", "NGAY_KY")
                            End If

                            If M_TABLE1.Rows.Count <> 0 Then
                                For j = 0 To M_TABLE1.Rows.Count - 1
                                    GridView1.ActiveFilter.Clear()
                                    ' The grid filter acts as a lookup. After DoEvents lets the
                                    ' view apply the filter, a RowCount of 0 means Tbl_HD has no
                                    ' row with this date text and contract number.
                                    GridView1.ActiveFilterString = "NGAY_HD = '" & Microsoft.VisualBasic.Left(M_TABLE1.Rows(j).Item("NGAY_KY"), 10) & "' and SO_HD = '" & M_TABLE1.Rows(j).Item("MA_HD") & "'"
                                    Application.DoEvents()
                                    GridView1.FocusedColumn = GridView1.Columns("SO_HD")

                                    If GridView1.RowCount = 0 Then
                                        Dim myRow As DataRow = Tbl_HD.NewRow
                                        Ma_HD = M_TABLE1.Rows(j).Item("NGAY_KY")
                                        myRow("ID") = iCount
                                        ' NGAY_TAO becomes yyyymmdd. For example, a date read as
                                        ' day 5 and month 3 gives year & "0305". CDate parses the
                                        ' dd/mm/yyyy text with the current culture, so the day and
                                        ' month read depend on it.
                                        myRow("NGAY_TAO") = CInt(Year(CDate(Ma_HD))) & Month(CDate(Ma_HD)).ToString("00") & DateAndTime.Day(CDate(Ma_HD)).ToString("00")
                                        myRow("NGAY_HD") = Microsoft.VisualBasic.Left(Ma_HD, 10)
                                        myRow("NGAY_HH") = Microsoft.VisualBasic.Left(M_TABLE1.Rows(j).Item("NGAY_HH"), 10)
                                        myRow("SO_HD") = M_TABLE1.Rows(j).Item("MA_HD")
                                        myRow("MST_TAO_HD") = Trim$(Txt_MST_Ban.EditValue)
                                        myRow("DN_TAO_HD") = Trim$(TenCongTy_TaoHD)
                                        If IsDBNull(M_TABLE1.Rows(j).Item("NOI_DUNG")) = False Then
                                            myRow("NOI_DUNG") = M_TABLE1.Rows(j).Item("NOI_DUNG")
                                        Else
                                            myRow("NOI_DUNG") = ""
                                        End If

                                        myRow("TONG_TIEN") = M_TABLE1.Rows(j).Item("TONG_TIEN")
                                        myRow("GHI_CHU") = ""
                                        If IsDBNull(M_TABLE1.Rows(j).Item("KH_KYSO")) = False Then
                                            ' "OK" marks a signed contract. A bit value converts
                                            ' to "True", which matches once uppercased.
                                            myRow("DA_KY") = IIf(UCase(M_TABLE1.Rows(j).Item("KH_KYSO").ToString) = "TRUE", "OK", "")
                                        Else
                                            myRow("DA_KY") = ""
                                        End If

                                        Ma_HD = M_TABLE1.Rows(j).Item("MA_HD")
                                        ' MA_HD is SO_HD with both slash kinds turned into
                                        ' underscores, so "12/HD" becomes "12_HD".
                                        Ma_HD = Replace(Ma_HD, "/", "_")
                                        Ma_HD = Replace(Ma_HD, "\", "_")
                                        myRow("MA_HD") = Trim(Ma_HD)
                                        myRow("TEN_DATA") = Ten_Database_HopDongDientu
                                        Tbl_HD.Rows.Add(myRow)
                                        iCount = iCount + 1
                                        DaTao = True
                                    Else
                                        Try
                                            ' Tbl_HD is new at the start of this method and each
                                            ' row's ID is iCount, which is its row index. That
                                            ' lets the ID of the first filtered row address
                                            ' Tbl_HD.Rows directly.
                                            Dim RowId As Int64 = GridView1.GetRowCellValue(0, "ID")
                                            RowHandle = CInt(RowId)
                                            ' When the same contract is found in another database,
                                            ' the row is moved to the database seen last and
                                            ' marked so the cache gets rewritten.
                                            If Tbl_HD.Rows(RowHandle).Item("TEN_DATA") <> Ten_Database_HopDongDientu Then
                                                DaTao = True
                                                Tbl_HD.Rows(RowHandle).Item("TEN_DATA") = Ten_Database_HopDongDientu
                                            End If
                                        Catch ex As Exception

                                        End Try

                                    End If
                                Next

                            End If

                            M_TABLE1.Clear()
                            M_TABLE1.Dispose()
                            obj = Nothing
                        End If
                    Next

                End If

                M_TABLE.Clear()
                M_TABLE.Dispose()
            End If
            CData_HoadonDT.CloseConnect()
            CData_HoadonDT = Nothing
            ' Removes the lookup filter so the grid shows every row again.
            GridView1.ActiveFilter.Clear()
            ' The file is written only if a row was added or changed. Otherwise, when the server was
            ' reached, it stays deleted and InitGrid finds no cache; when it was not, the old file
            ' is kept and InitGrid shows it again.
            If DaTao = True Then Tbl_HD.WriteXml(File_HopDong)
            LanDau = False
            ' Reloads from the cache file, replacing the table built above.
            Call InitGrid()
        Catch ex As Exception
            ' Any failure outside the inner Try blocks, including a failed procedure call or
            ' query, ends the load with the exception message.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, TieuDe_ElroRexPro)
        End Try
    End Sub

    ''' <summary>
    ''' Switching the seller code reloads the grid from that code's cache. During Load, LanDau
    ''' blocks this.
    ''' </summary>
    Private Sub Txt_MST_Ban_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Txt_MST_Ban.EditValueChanged
        Call InitGrid()
    End Sub

End Class
