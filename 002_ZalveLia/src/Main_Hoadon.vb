' Acts as the main MDI window of the electronic contract program. On load it keeps a single
' running instance, swaps in a staged copy of the updater executable, records a software date in
' the config file and reads the database connection string, then shows itself. Menu handlers open
' child forms, the password dialog or the login form, or launch the updater after writing update
' flags to the config file. KiemTra_CapNhat_Hoadon uses the date and connection string from the
' load step to query the CAPNHAT_PHANMEM table and forces an update when a matching row exists.
' Send_TT_HoaDonDT passes the seller, buyer and invoice fields to a stored procedure with a signed
' status.
Imports ZalveLia.DAO
Public Class Main_Hoadon
    Dim File_XML As String = "" ' Phần mềm giải nén đường dẫn - Lưu tạm để link gọi 
    Dim Pin As Integer = 0 ' Ngày nếu là view hóa đơn thì kiểm tra 1 ngày 1 lần , ký hóa đơn điện tử chỉ kiểm tra 1 lần nếu cần ngày nào kiểm tra thì bật Pin = 0 lên.

    ''' <summary>
    ''' These five values are the parameters Send_TT_HoaDonDT sends, paired by array position with
    ''' the procedure parameter names.
    ''' </summary>
    Dim MST_CONGTY_BAN As String = ""
    Dim MST_KHACHHANG As String = ""
    Dim Str_MAUFULLHD As String = ""
    Dim Str_KyHieuHD As String = ""
    Dim So_HoaDon As String = ""
    ''' <summary>
    ''' Prefixes the config section that holds the update date, and is written upper-cased as the
    ''' update version.
    ''' </summary>
    Dim ElvoVio_Version As String = "ElroRex9.1"
    Dim TT_68 As String = ""
    ''' <summary>
    ''' Set during Load and read by KiemTra_CapNhat_Hoadon as the lower bound of its date filter, so
    ''' Load must run first.
    ''' </summary>
    Dim Ngay_PhanMem As String = ""
    Public Sub New()
        MyBase.New()

        Call InitSkins()

        'InitializeComponent() is required by the Windows Form Designer
        InitializeComponent()
    End Sub
    Public Sub InitSkins()
        DevExpress.Skins.SkinManager.EnableFormSkins()

        DevExpress.UserSkins.BonusSkins.Register()

        DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle("DevExpress Style")
    End Sub
    Private Sub View_Hoadon_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form stays hidden until the checks below finish and is shown again at the end of
        ' Load.
        Me.Hide()
        ' GetProcessesByName returns every process with this name, including the current one, so
        ' an upper bound above zero means at least two are running and this copy quits.
        If UBound(Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName)) > 0 Then
            Application.Exit()
            End
        End If

        TieuDe_ElroRexPro = "ElroRex Hợp đồng điện tử"
        ' Dir returns an empty string when the file is missing; if a staged updater exists it is
        ' copied over the one beside the program and the staged copy is deleted.
        If Dir(My.Application.Info.DirectoryPath & "\Old_Update\CapNhat_Exe_ElroRex.exe", FileAttribute.Normal) <> "" Then
            FileCopy(My.Application.Info.DirectoryPath & "\Old_Update\CapNhat_Exe_ElroRex.exe", My.Application.Info.DirectoryPath & "\CapNhat_Exe_ElroRex.exe")
            Kill(My.Application.Info.DirectoryPath & "\Old_Update\CapNhat_Exe_ElroRex.exe")
        End If


        Me.Text = TieuDe_ElroRexPro


        Ngay_PhanMem = ""

        Dim Str_Ngay_HienTai As String = "11/04/2026"
        ' On first run the built-in date is stored; otherwise the stored value is read.
        If Trim(Getini_Str(ElvoVio_Version & "HOPDONGDIENTU", "NGAY_CAPNHAT", File_Config)) = "" Then
            Write_Str(ElvoVio_Version & "HOPDONGDIENTU", "NGAY_CAPNHAT", Str_Ngay_HienTai, File_Config)
        Else
            Ngay_PhanMem = Trim(Getini_Str(ElvoVio_Version & "HOPDONGDIENTU", "NGAY_CAPNHAT", File_Config))
        End If

        If Trim(Ngay_PhanMem) = "" Then
            Ngay_PhanMem = Str_Ngay_HienTai
        Else
            ' The stored date only moves forward: if it is one day earlier than the built-in date,
            ' DateDiff returns 1 and both the field and the config are replaced, while a later
            ' stored date is kept.
            If DateDiff("d", Ngay_PhanMem, Str_Ngay_HienTai) > 0 Then
                Ngay_PhanMem = Str_Ngay_HienTai
                Write_Str(ElvoVio_Version & "HOPDONGDIENTU", "NGAY_CAPNHAT", Str_Ngay_HienTai, File_Config)
            End If
        End If

        ' The global connection string is overwritten only when the config holds a non-empty
        ' value.
        If Trim(Getini_Str("CONECTDATA", "MyConnectString_BQ", File_Config)) <> "" Then MyConnectString_BQ = Trim(Getini_Str("CONECTDATA", "MyConnectString_BQ", File_Config))
        File_Config_VAT = ""
        Me.Show()
    End Sub

#Region "Thoat chuong trinh"
    Private Sub Button_Thoat_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles Button_Thoat.ItemClick
        Try
            Application.Exit()
        Catch ex As Exception
            End
        End Try
    End Sub
#End Region

#Region "Cập nhật trạng thái doanh nghiệp đã ký hóa đơn điện tử"
    Private Function Send_TT_HoaDonDT() As Boolean
        ' Defaults to success; it turns False only when the connection fails or an exception is
        ' raised.
        Send_TT_HoaDonDT = True
        Try
            Dim cData As New CData_HoadonDT

            Dim FieldsName(5) As String

            FieldsName(0) = "@MST_TAO_HD"
            FieldsName(1) = "@MST_NHAN_HD"
            FieldsName(2) = "@MAU_HOADON"
            FieldsName(3) = "@KYHIEU_HOADON"
            FieldsName(4) = "@SO_HOADON"
            FieldsName(5) = "@TRANGTHAI_KY"


            Dim FieldsValue(5) As String

            FieldsValue(0) = MST_CONGTY_BAN
            FieldsValue(1) = MST_KHACHHANG
            FieldsValue(2) = Str_MAUFULLHD
            FieldsValue(3) = Str_KyHieuHD
            FieldsValue(4) = Trim(So_HoaDon)
            ' The integer is stored in the string array as "1".
            FieldsValue(5) = 1

            If cData.Connect = True Then
                Try
                    cData.ExecuteProcedure_Dataset("UPDATE_KY_HOADON_DOANHNGHIEP", FieldsName, FieldsValue, 5)
                Finally
                    cData.CloseConnect()
                End Try
            Else
                Send_TT_HoaDonDT = False
            End If
            cData = Nothing
        Catch ex As Exception
            Send_TT_HoaDonDT = False
        End Try
    End Function
#End Region

#Region "Cập nhật phần mềm"
    Private Sub Cmd_CapNhat_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles Cmd_CapNhat.ItemClick
        ' All flags are written before the updater is launched, so they are already in the config
        ' file when it starts.
        Write_Str("ELROREX", "CAPNHAT_PHANMEM_TIEUDE", "HOP DONG DIEN TU", File_Config)
        Write_Str("ELROREX", "CAPNHAT_PHANMEM", "OK", File_Config)

        Write_Str("ELROREX", "CAPNHAT_PHANMEM_VERSION", UCase(ElvoVio_Version), File_Config)
        Write_Str("ELROREX", "SO_PHANMEM_VERSION", My.Application.Info.Version.Major, File_Config)
        Write_Str("ELROREX", "LOAI_PM", "HOPDONGDIENTU", File_Config)
        If Dir(My.Application.Info.DirectoryPath & "\CapNhat_Exe_ElroRex.exe", FileAttribute.Normal) <> "" Then
            Shell(My.Application.Info.DirectoryPath & "\CapNhat_Exe_ElroRex.exe", AppWinStyle.NormalFocus)
        End If

    End Sub
    Private Sub KiemTra_CapNhat_Hoadon()
        ' Reuses the connection string read in Load.
        MyConnectString_HoaDonDT = MyConnectString_BQ

        Dim cData As New CData_HoadonDT
        Dim DataTable_Tmp As DataTable

        Dim Str_Ngay As String = ""
        Dim Str_Ngay_Temp As String = Ngay_PhanMem

        If Trim(Str_Ngay_Temp) <> "" Then
            ' Builds yyyymmdd with two-digit month and day (month 3 becomes 03), matching SQL
            ' Server style 112 so the text comparison follows date order.
            Str_Ngay_Temp = Year(Str_Ngay_Temp) & Month(Str_Ngay_Temp).ToString("00") & DateAndTime.Day(Str_Ngay_Temp).ToString("00")
            Str_Ngay = " and Convert(varchar(8), Ngay, 112) >= " & Str_Ngay_Temp
        End If
        ' Any row of type 8 with content longer than two characters, dated on or after the stored
        ' date, counts as a pending update.
        DataTable_Tmp = cData.Get_Table_All("CAPNHAT_PHANMEM", "TOP 1 LOAI_PM", "LOAI_PM = 8 and len(NOIDUNG) > 2 " & Str_Ngay, "Convert(varchar(8), NGAY, 112),ID")

        ' When a row exists the user is told, the flags are written, the updater is launched and
        ' End stops the process, so the cleanup below runs only when no update is pending.
        If DataTable_Tmp.Rows.Count <> 0 Then
            MsgBox("Đã có phần mềm Hóa đơn điện tử cập nhật mới. Bạn bắt buộc phải cập nhật phần mềm mới chạy được.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
            Write_Str("ELROREX", "CAPNHAT_PHANMEM_TIEUDE", "HOP DONG DIEN TU", File_Config)
            Write_Str("ELROREX", "CAPNHAT_PHANMEM", "OK", File_Config)

            Write_Str("ELROREX", "CAPNHAT_PHANMEM_VERSION", UCase(ElvoVio_Version), File_Config)
            Write_Str("ELROREX", "SO_PHANMEM_VERSION", My.Application.Info.Version.Major, File_Config)

            Write_Str("ELROREX", "LOAI_PM", "HOPDONGDIENTU", File_Config)
            If Dir(My.Application.Info.DirectoryPath & "\CapNhat_Exe_ElroRex.exe", FileAttribute.Normal) <> "" Then
                Shell(My.Application.Info.DirectoryPath & "\CapNhat_Exe_ElroRex.exe", AppWinStyle.NormalFocus)
            End If
            End
        End If
        DataTable_Tmp.Dispose()
        DataTable_Tmp = Nothing
        cData = Nothing

    End Sub
#End Region


    Private Sub Cmd_TT_HopDong_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles Cmd_TT_HopDong.ItemClick
        ' Child forms open inside this window as MDI children.
        Frm_Hopdong.MdiParent = Me
        Frm_Hopdong.Show()
    End Sub
    Private Sub Cmd_KySo_PDF_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles Cmd_KySo_PDF.ItemClick
        Frm_Test.MdiParent = Me
        Frm_Test.Show()
    End Sub
    Private Sub Cmd_Chuyen_MST_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles Cmd_Chuyen_MST.ItemClick
        ' This window is disposed before the login form is shown.
        Me.Dispose()
        Frm_Login.Show()
    End Sub

    Private Sub Cmd_Doi_MK_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles Cmd_Doi_MK.ItemClick
        ' The password form is prepared before it is shown modally over this window.
        Frm_Thaydoi_MK.ThayDoi_MatKhau()
        Frm_Thaydoi_MK.ShowDialog(Me)
    End Sub

End Class
