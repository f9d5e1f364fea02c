Imports System.Security.Cryptography.X509Certificates
Imports System.Security.Cryptography
Imports System.IO
Imports System.Xml
Imports Microsoft.Win32
''' <summary>
''' Hosts an electronic invoice viewer that either runs once for a file handed over through
''' File_Config_VAT or lets the user open .XML/.ACP invoices. View_Hoadon_Load sets process-wide
''' state first: locale registry values, connection and FTP settings, and language. KiemTra_Hoadon
''' then parses an opened invoice into the seller, buyer, form, symbol, number and online path
''' fields that the signing, upload and status handlers read afterwards. Display and export go
''' through the default Frm_HoaDon instance via Tham_So with a mode number, so handlers dispose and
''' rebuild it whenever the view must change. Pin selects which buttons appear and which minutes
''' method the minutes handlers call.
''' </summary>
Public Class Main_Hoadon
    ''' <summary>
    ''' Path of the invoice currently loaded. Every export, view, sign and minutes handler works
    ''' from it, and the signing failure path deletes the file it names.
    ''' </summary>
    Private File_XML As String = ""
    ''' <summary>
    ''' Mode number read from File_Config_VAT at start-up or set through Hien_BienBan. It decides
    ''' button visibility, whether the window stays open after a handed-over view, and which minutes
    ''' method the minutes handlers call.
    ''' </summary>
    Private Pin As Integer = 0
    ''' <summary>
    ''' Seller tax code taken by KiemTra_Hoadon from NBan or TCTTNhap. It is part of the local test
    ''' file path, the FTP test path and the status update parameters.
    ''' </summary>
    Private MST_CONGTY_BAN As String = ""
    ''' <summary>
    ''' Buyer tax code from NMua or NNT. Signing looks up a certificate by it and stops when it is
    ''' blank.
    ''' </summary>
    Private MST_KHACHHANG As String = ""
    ''' <summary>
    ''' Form, symbol and number filled by KiemTra_Hoadon. Slashes in the first two become
    ''' underscores when they are used as path parts, and the number is stored zero-padded.
    ''' </summary>
    Private Mau_Full_HD As String = ""
    Private KyHieu_Full_HD As String = ""
    Private So_HoaDon As String = ""
    ''' <summary>
    ''' Default section name for the per-version settings. Start-up replaces it with
    ''' CAPNHAT_PHANMEM_VERSION whenever File_Config_VAT exists, and the update date, sign settings
    ''' and updater entries are keyed by it.
    ''' </summary>
    Private ElvoVio_Version As String = "ElroRex9.1"
    ''' <summary>
    ''' Written as Sign_TT68 into File_Config just before signing.
    ''' </summary>
    Private TT_68 As String = ""
    ''' <summary>
    ''' Cutoff date for the update check. It is settled during start-up before
    ''' KiemTra_CapNhat_Hoadon reads it.
    ''' </summary>
    Private Ngay_PhanMem As String = ""
    Public Sub New()
        ' Skins are registered before InitializeComponent builds the controls, so the form and its
        ' ribbon are created with the chosen skin already active.
        InitSkins()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Enables skinned form borders, registers the bonus skin set and selects the default style for
    ''' every DevExpress control in the process.
    ''' </summary>
    Public Sub InitSkins()
        DevExpress.Skins.SkinManager.EnableFormSkins()
        DevExpress.UserSkins.BonusSkins.Register()
        DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle("DevExpress Style")
    End Sub
    Private Sub View_Hoadon_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        
        ' The form stays hidden while start-up chooses between two paths. A handed-over single
        ' view may end the process; the normal window is shown only at the Hien_Form label.
        Hide()

        ' GetProcessesByName includes this process, so an upper bound above zero means another
        ' copy with the same name is running. For example, one earlier copy plus this one gives
        ' two entries, bound 1, and this copy quits.
        If UBound(System.Diagnostics.Process.GetProcessesByName(System.Diagnostics.Process.GetCurrentProcess.ProcessName)) > 0 Then 'Dang chay
            Application.Exit()
            End
        End If

        TieuDe_ElroRexPro = "ElroRex Hóa đơn điện tử - TT78"

        ' A copy of the updater staged in Old_Update replaces the one beside the executable, and
        ' the staged copy is then removed. The next run of CapNhat_Exe_TT78 therefore launches the
        ' newer updater.
        If Dir(My.Application.Info.DirectoryPath + "\Old_Update\CapNhat_Exe_ElroRex.exe") <> "" Then
            FileCopy(My.Application.Info.DirectoryPath + "\Old_Update\CapNhat_Exe_ElroRex.exe", My.Application.Info.DirectoryPath + "\CapNhat_Exe_ElroRex.exe")
            Kill(My.Application.Info.DirectoryPath + "\Old_Update\CapNhat_Exe_ElroRex.exe")
        End If

        Text = TieuDe_ElroRexPro
        Dim Tmp_Str As String
        Try
            ' DINH_DANG_SO chooses the separators. Blank or "." gives a dot for thousands and a
            ' comma for decimals, and stores "." back so the choice is recorded. Any other value
            ' gives a comma for thousands and a dot for decimals.
            Tmp_Str = Trim(Getini_Str("ELROREX", "DINH_DANG_SO", File_Config))
            If Tmp_Str = "" Or Tmp_Str = "." Then  'Dau cham
                Tmp_Str = "."
                Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sThousand", ".")
                Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sDecimal", ",")
                Write_Str("ELROREX", "DINH_DANG_SO", Tmp_Str, File_Config)
            Else
                Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sThousand", ",")
                Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sDecimal", ".")
            End If
            ' All of these writes share one Try. The first one that throws, for example a write
            ' under HKEY_LOCAL_MACHINE without rights, silently skips the rest of the block.
            Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
            Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sDate", "/")
            Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sList", ",")
            Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sNegativeSign", "-")
          
            ' The region values from here on are fixed to the en-US names shown, whatever
            ' DINH_DANG_SO says.
            Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International\Geo", "Nation", "244")
            Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sCountry", "United States")
            Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sLanguage", "ENU")
            Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "LocaleName", "en-US")
            Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "Locale", "00000409")
            Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "iCountry", "1")
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Nls\CodePage", "OEMCP", "437")
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Nls\Language", "Default", "0409")
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Nls\Locale", "OEMCP", "00000409")
        Catch ex As Exception
        End Try

      
        ' Connection strings and FTP settings come from File_Config first. They are shared with
        ' the rest of the program and used by KiemTra_CapNhat_Hoadon, the signing uploads and
        ' Send_TT_HoaDonDT.
        MyConnectString_BQ = Trim(Getini_Str("CONECTDATA", "MyConnectString_BQ", File_Config))
        MyConnectString_HoaDonDT = Trim(Getini_Str("CONECTDATA", "MyConnectString_HoaDonDT", File_Config))
        FTP_SERVER_HD = Trim(Getini_Str("CONECTDATA", "FTP_SERVER_HD", File_Config))
        DANGNHAP_FTP_SERVER = Trim(Getini_Str("CONECTDATA", "DANGNHAP_FTP_SERVER", File_Config))
        MATKHAU_FTP_SERVER = Trim(Getini_Str("CONECTDATA", "MATKHAU_FTP_SERVER", File_Config))
        ' Only a blank MyConnectString_BQ triggers the built-in values. Then all five settings are
        ' replaced together, including any FTP values File_Config did supply.
        If Trim(MyConnectString_BQ) = "" Then
            Dim C As New Class_Encrypt_Decrypt
            Dim Text1 As String = "WWtIgq9oZk6+bt+ggxQM/A0mv3D18cziVQPYliLv17z4j9YsorjsoTYdAtx+pKeUGRNPhgHPatorWENWcn9fYvbL/fvUStBdv4osgqpYjaBhiHPOKYVK5sqBwqlVbff4XMXkvBNP4Jk="
            Dim Text2 As String = "WWtIgq9oZk6+bt+ggxQM/A0mv3D18cziaPc1h4gZC49wyUXmu4bsH64VvKLYl6VNzMVPhBosRKrXwcI7zev2WhZz6LxORNV6kKnihsAmMiEbX9YHZyGslD+Lch6nLddfN+GKzjbIwROxp6ES8kHVj1J0yaDdDzeos4YvlGw4CNk="

            MyConnectString_BQ = C.Decrypt(Text1)
            MyConnectString_HoaDonDT = C.Decrypt(Text2)

            FTP_SERVER_HD = "iwVqV0mHEPnvh1+RdzVRjw=="
            FTP_SERVER_HD = C.Decrypt(FTP_SERVER_HD)

            DANGNHAP_FTP_SERVER = "TToA8Nhr+hCvQGTXcsI0rw=="
            DANGNHAP_FTP_SERVER = C.Decrypt(DANGNHAP_FTP_SERVER)

            MATKHAU_FTP_SERVER = "ArUKagplqquRufwtZFEno5pBF3cBrQpN"
            MATKHAU_FTP_SERVER = C.Decrypt(MATKHAU_FTP_SERVER)
            C = Nothing
        End If

        ' A present File_Config_VAT means a file and a mode were handed over. Its values are read
        ' from the section named by its own CAPNHAT_PHANMEM_VERSION entry.
        If Dir(File_Config_VAT, FileAttribute.Normal) <> "" Then
            ElvoVio_Version = Trim(Getini_Str("ELROREX", "CAPNHAT_PHANMEM_VERSION", File_Config_VAT))
            File_XML = Trim(Getini_Str(ElvoVio_Version, "FILE_XML", File_Config_VAT))
            Pin = CInt(Trim(Getini_Str(ElvoVio_Version, "PIN", File_Config_VAT)))
            Loai_View_PM = Trim(Getini_Str(ElvoVio_Version, "LOAI_VIEW_PM", File_Config_VAT))
            ' LOAI_VIEW_PM is cleared right after it is read, so it applies to this run only.
            Write_Str(ElvoVio_Version, "LOAI_VIEW_PM", "", File_Config_VAT)
            TenMayIn = Trim(Getini_Str(ElvoVio_Version, "TEN_MAY_IN", File_Config_VAT))

            NgonNgu_VietNam_English = Trim(Getini_Str("CONECTDATA", "NGONNGU", File_Config))
            ' A blank language setting means Vietnamese. Any other value loads the translation and
            ' relabels the buttons.
            If Trim(NgonNgu_VietNam_English) = "" Then NgonNgu_VietNam_English = "VIETNAMESSE"
            If NgonNgu_VietNam_English <> "VIETNAMESSE" Then
                Load_NgonNgu()
                Load_Caption()
            End If
            'Chon may in mac dinh nhu may in goc truoc khi view, khi view xong mo file pdf in ra vao ko ket may in mac dinh
            If Pin = 1 Then Chon_MayIn(TenMayIn)

            ' Pin can be changed through the public Hien_BienBan while Frm_HoaDon works, so the
            ' handed-over value is kept here for the later keep-open decision.
            Dim PinGoc As Integer = Pin
            ' If the handed-over file is missing, start-up falls through to the normal window and
            ' the update check.
            If Dir(File_XML, FileAttribute.Normal) <> "" Then

                ' A handed-over view hides the update, close, sign and open ribbon pages.
                Rib_CapNhat.Visible = False
                Rib_Close.Visible = False
                Rib_KyDienTu.Visible = False
                Rib_Open.Visible = False
                ' These six modes show the minutes page and hide the sign item, the minutes-view
                ' item, the PDF page and the print page. Every other mode shows the progress form
                ' and enables the invoice commands.
                If Pin = 100 Or Pin = 101 Or Pin = 200 Or Pin = 201 Or Pin = 300 Or Pin = 301 Then
                    Cmd_KyDienTu.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                    Cmd_XemBienBan_HoaDon.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                    Rib_XemBienBan.Visible = True
                    Rib_PDF.Visible = False
                    Rib_In_HoaDon.Visible = False
                Else
                    Application.DoEvents()
                    Frm_ScreenProgessBar.Show(Me)
                    Frm_ScreenProgessBar.TopMost = True
                    Application.DoEvents()
                    Cmd_Print_HDDT.Enabled = True
                    Cmd_Xuat_PDF.Enabled = True
                    Cmd_Xuat_XML.Enabled = True
                    Cmd_View_PDF.Enabled = True
                    Cmd_Xuat_PDF_KhongSoKhong.Enabled = True
                    Cmd_Xuat_PDF_ChuyenDoi.Enabled = True
                    Cmd_Close.Enabled = True
                End If

                ' Both flags are reset so the invoice opens with normal number display.
                ' Cmd_Xuat_PDF_KhongSoKhong is the handler that toggles them.
                KhongHien_So_0000 = False
                KhongHien_So_0000_GOC = False
                ' Frm_HoaDon is the form's default instance. After any Dispose in this class, the
                ' next reference creates a fresh one, which is how the handlers rebuild the view.
                Frm_HoaDon.MdiParent = Me
                Frm_HoaDon.Tham_So(File_XML, Pin)
                ' Mode 11 also writes a PDF beside the invoice, named by removing .XML and .ACP
                ' and appending .PDF; for example, inv.ACP gives inv.PDF.
                If Pin = 11 Then Frm_HoaDon.Xuat_PDF(Replace(Replace(File_XML, ".XML", ""), ".ACP", "") & ".PDF", 11)
                Frm_ScreenProgessBar.Dispose()
                ' Deleting File_Config_VAT makes the hand-over one-shot. If deletion fails,
                ' FILE_XML is blanked instead, so the next start does not reopen the same invoice.
                Try
                    Kill(File_Config_VAT)
                Catch ex As Exception
                    Write_Str(ElvoVio_Version, "FILE_XML", "", File_Config_VAT) 'Ky bang tay
                End Try
                ' Modes 0, 3, 100, 200 and 300 keep the invoice window open and jump to Hien_Form.
                ' Every other mode disposes the form and ends the process at once.
                If PinGoc = 0 Or PinGoc = 3 Or PinGoc = 100 Or PinGoc = 200 Or PinGoc = 300 Then
                    Frm_HoaDon.Show()
                    GoTo Hien_Form
                Else
                    Frm_HoaDon.Dispose()
                    Try
                        End
                    Catch ex As Exception
                        Application.Exit()
                    End Try
                End If
                Exit Sub
            End If
        End If

        ' From here on is the normal interactive start: language, the recorded update date and the
        ' forced-update check.
        Ngay_PhanMem = ""

        Dim Ngay_PM As String = "13/06/2026"

        NgonNgu_VietNam_English = Trim(Getini_Str("CONECTDATA", "NGONNGU", File_Config))
        If Trim(NgonNgu_VietNam_English) = "" Then NgonNgu_VietNam_English = "VIETNAMESSE"
        If NgonNgu_VietNam_English <> "VIETNAMESSE" Then
            Load_NgonNgu()
            Load_Caption()
        End If

        ' The first run stores the built-in Ngay_PM as NGAY_CAPNHAT in the version's section with
        ' HOADONDIENTU78 appended. Later runs read that stored value.
        If Trim(Getini_Str(ElvoVio_Version & "HOADONDIENTU78", "NGAY_CAPNHAT", File_Config)) = "" Then
            Write_Str(ElvoVio_Version & "HOADONDIENTU78", "NGAY_CAPNHAT", Ngay_PM, File_Config)
        Else
            Ngay_PhanMem = Trim(Getini_Str(ElvoVio_Version & "HOADONDIENTU78", "NGAY_CAPNHAT", File_Config))
        End If

        If Trim(Ngay_PhanMem) = "" Then
            Ngay_PhanMem = Ngay_PM
        Else
            ' DateDiff counts days from the stored date to the built-in one, so a positive result
            ' means the built-in date is newer. For instance, a stored date ten days earlier gives
            ' 10, and both the variable and the config move forward. A stored date on or after the
            ' built-in one is kept.
            If DateDiff("d", Ngay_PhanMem, Ngay_PM) > 0 Then 'Ngay trong phan mem be hon ngay thuc te
                Ngay_PhanMem = Ngay_PM
                Write_Str(ElvoVio_Version & "HOADONDIENTU78", "NGAY_CAPNHAT", Ngay_PM, File_Config)
            End If
        End If
        ' Runs only after Ngay_PhanMem is settled, because it looks for updates dated after it. It
        ' may end the process.
        KiemTra_CapNhat_Hoadon()

' Reached by the normal start and by handed-over views that keep their window. The window hidden
' at the top of the load handler is shown only here.
Hien_Form:
        File_Config_VAT = "" 'Cho chay tiep
        Show()
        
    End Sub
    ''' <summary>
    ''' Each caption is taken from an entry of Language by index. The check repeats the caller's, so
    ''' nothing changes when Vietnamese is selected.
    ''' </summary>
    Private Sub Load_Caption()
        If NgonNgu_VietNam_English <> "VIETNAMESSE" Then
            Me.Text = Language(834)
            Rib_Dulieu.Text = Language(834)

            Button_Open.Caption = Language(1282)
            Cmd_Close.Caption = Language(1283)
            Cmd_Print_HDDT.Caption = Language(1188)
            Cmd_View_PDF.Caption = Language(1179)
            Cmd_Xuat_PDF.Caption = Language(1284)
            Cmd_Xuat_PDF_ChuyenDoi.Caption = Language(1285)
            Cmd_Xuat_PDF_KhongSoKhong.Caption = Language(1286)
            Cmd_XemBienBan_HoaDon.Caption = Language(1192)
            Cmd_In_BBan.Caption = Language(1288)
            Cmd_Xuat_PDF_BB.Caption = Language(1287)
            Cmd_CapNhat.Caption = Language(924)
            Button_Thoat.Caption = Language(2)
        End If
    End Sub
    ''' <summary>
    ''' Queries CAPNHAT_PHANMEM for rows with LOAI_PM 8, NOIDUNG longer than two characters, and a
    ''' date after Ngay_PhanMem. Any match shows a notice, starts the updater and ends the process.
    ''' </summary>
    Private Sub KiemTra_CapNhat_Hoadon()
        '.......................Kiem tra cap nhap phan mem moi
        Dim MyConnectString_HoaDonDT1 As String = MyConnectString_HoaDonDT
        ' The shared MyConnectString_HoaDonDT points at the BQ string while CData_HoadonDT is
        ' used. It is restored on both the found and the not-found path.
        MyConnectString_HoaDonDT = MyConnectString_BQ
        Dim Data As New DAO.CData_HoadonDT
        Dim Str_Where As String = ""
        Dim Ngay_Str As String = Ngay_PhanMem
        If Trim(Ngay_Str) <> "" Then
            ' The date is rewritten as yyyyMMdd to match SQL Server style 112. Both sides of the
            ' comparison in Str_Where are then eight-digit values ordered like the dates they
            ' stand for.
            Ngay_Str = Year(Ngay_Str) & Month(Ngay_Str).ToString("00") & Microsoft.VisualBasic.DateAndTime.Day(Ngay_Str).ToString("00")
            Str_Where = " and Convert(varchar(8), Ngay, 112) > " & Ngay_Str
        End If
        ' Rows are ordered by date, then ID; only the row count is used here.
        Dim Data_Ad As DataTable = Data.Get_Table_All("CAPNHAT_PHANMEM", "*", "LOAI_PM = 8 and len(NOIDUNG) > 2 " & Str_Where, "Convert(varchar(8), NGAY, 112),ID")
        If Data_Ad.Rows.Count <> 0 Then
            MyConnectString_HoaDonDT = MyConnectString_HoaDonDT1
            ' The real invoice connection string is restored before the notice, because the
            ' process ends right after the updater is started.
            MsgBox("Đã có phần mềm Hóa đơn điện tử cập nhật mới. Bạn bắt buộc phải cập nhật phần mềm mới chạy được.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
            CapNhat_Exe_TT78()
            End
        End If
        Data_Ad.Dispose()
        Data_Ad = Nothing
        Data = Nothing
        MyConnectString_HoaDonDT = MyConnectString_HoaDonDT1
    End Sub
    Private Sub Button_Open_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles Button_Open.ItemClick
        Hien_Hoadon()
    End Sub
    ''' <summary>
    ''' Clears the number-display flags and disables every invoice command first. A cancelled dialog
    ''' or a rejected file then leaves the window with nothing enabled.
    ''' </summary>
    Private Sub Hien_Hoadon()
        KhongHien_So_0000 = False
        KhongHien_So_0000_GOC = False
        Cmd_Print_HDDT.Enabled = False
        Cmd_Close.Enabled = False
        Cmd_KyDienTu.Enabled = False
        Cmd_Xuat_PDF.Enabled = False
        Cmd_Xuat_XML.Enabled = False
        Cmd_View_PDF.Enabled = False
        Cmd_Xuat_PDF_KhongSoKhong.Enabled = False
        Cmd_Xuat_PDF_ChuyenDoi.Enabled = False

        Try
            ' Disposing the default Frm_HoaDon drops the previous invoice; the next reference
            ' creates a fresh form.
            Frm_HoaDon.Dispose()
            Dim OTD As New OpenFileDialog
            ' Only .ACP and .XML files are offered; KiemTra_Hoadon parses both as XML.
            OTD.Filter = "Hóa đơn điện tử (*.ACP;*.XML) |*.ACP;*.XML"
            If OTD.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                File_XML = OTD.FileName
            Else
                Exit Sub
            End If

            ' KiemTra_Hoadon must succeed before the view is built. It fills the seller, buyer,
            ' number and online path fields and sets the sign button, and it shows its own message
            ' on failure.
            If KiemTra_Hoadon(File_XML) Then
                ' Disposing before showing makes the next reference create a fresh progress form.
                Frm_ScreenProgessBar.Dispose()
                Application.DoEvents()
                Frm_ScreenProgessBar.Show(Me)
                Frm_ScreenProgessBar.TopMost = True
                Application.DoEvents()

                Cmd_Print_HDDT.Enabled = True
                Cmd_Xuat_PDF.Enabled = True
                Cmd_Xuat_XML.Enabled = True
                Cmd_View_PDF.Enabled = True
                Cmd_Xuat_PDF_KhongSoKhong.Enabled = True
                Cmd_Xuat_PDF_ChuyenDoi.Enabled = True
                Cmd_Close.Enabled = True

                Frm_HoaDon.MdiParent = Me
                Frm_HoaDon.Tham_So(File_XML, 0)
                Frm_HoaDon.Show()
                Frm_ScreenProgessBar.Dispose()
            Else
                Exit Sub
            End If

        Catch ex As Exception
            ' Any exception while opening, parsing or building the view ends with this one
            ' message.
            MsgBox("Hóa đơn điện tử không hợp lệ.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
        End Try
    End Sub
    Private Sub Button_Thoat_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles Button_Thoat.ItemClick
        Try
            Application.Exit()
        Catch ex As Exception
            End
        End Try
    End Sub
    Private Function GetCertificateFromStore1(ByVal certName As String) As X509Certificate2
    End Function
    ''' <summary>
    ''' Checks that the FTP server accepts writes into the invoice's folder before anything is
    ''' signed. A small Test.ACP is created locally if missing, then uploaded up to two times.
    ''' </summary>
    Private Function Ktra_UploadFile_Server() As Boolean
        ' Slashes in form and symbol become underscores so each stays one folder level. For
        ' example, a symbol AB/12 gives the folder AB_12 in both the local and the server path.
        Dim File_Name As String = My.Application.Info.DirectoryPath & "\Rep_Form\SO_BAOCAO_DIENTU\" & MST_CONGTY_BAN & "\HOADON_DIENTU\" & Replace(Mau_Full_HD, "/", "_") & "\" & Replace(KyHieu_Full_HD, "/", "_") & "\Test.ACP"
        Dim Server_File_Name As String = "HOADON_DIENTU/" & MST_CONGTY_BAN & "/" & Replace(Mau_Full_HD, "/", "_") & "/" & Replace(KyHieu_Full_HD, "/", "_") & "/Test.ACP"

        If Dir(File_Name, FileAttribute.Normal) = "" Then
            ' The nested folders are created first, then Write_Str writes a TEST entry so the file
            ' exists before the upload.
            Create_Dir(File_Name)

            Write_Str(ElvoVio_Version, "OK", "TEST", File_Name)
        End If

        Dim O_Test_Ok As Boolean = False
        If Dir(File_Name, FileAttribute.Normal) <> "" Then
            ' Stops at the first successful try; two failures return False.
            For Ktra As Integer = 1 To 2
                Application.DoEvents()
                O_Test_Ok = FTP_UploadFile(File_Name, "Ftp://" + FTP_SERVER_HD + "/" + Server_File_Name, DANGNHAP_FTP_SERVER, MATKHAU_FTP_SERVER, True)
                If O_Test_Ok = True Then Exit For
            Next Ktra
        End If

        Ktra_UploadFile_Server = O_Test_Ok
    End Function
    ''' <summary>
    ''' Steps run in this order: certificate, file and buyer checks; an FTP write test; recording
    ''' the sign settings; signing the XML and minutes; uploading XML, PDF and minutes; and last the
    ''' status update. Nothing is signed when the FTP test fails. A failed XML or PDF upload falls
    ''' through to the cleanup at the end.
    ''' </summary>
    Private Sub Cmd_KT_KyDuyet_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles Cmd_KyDienTu.ItemClick
        ' The certificate is looked up by the buyer's tax code. If none is found, the handler ends
        ' without a message of its own.
        If GetCertificateFromStore(MST_KHACHHANG) Is Nothing Then
            Exit Sub
        End If

        If Dir(File_XML, FileAttribute.Normal) = "" Or Cmd_KyDienTu.Enabled = False Or Trim(MST_KHACHHANG) = "" Then
            Exit Sub
        End If

        If Ktra_UploadFile_Server() = False Then Exit Sub

        ' The version, file path, buyer code and TT_68 are written to File_Config before Sign_XML
        ' runs.
        Write_Str("ELROREX", "CAPNHAT_PHANMEM_VERSION", ElvoVio_Version, File_Config)

        Write_Str(ElvoVio_Version, "Sign_Path", File_XML, File_Config)
        Write_Str(ElvoVio_Version, "Sign_MST", MST_KHACHHANG, File_Config)
        Write_Str(ElvoVio_Version, "Sign_TT68", TT_68, File_Config)
        ' A False from Sign_XML stops here, before any upload or cleanup, so the local file stays.
        If Sign_XML(MST_KHACHHANG, File_XML) = False Then
            Exit Sub
        End If

        ' The minutes PDF is signed only when its path is set and the file exists. The result does
        ' not affect the rest of the handler.
        If Trim(File_BienBan_Hoadon) <> "" Then
            If Dir(File_BienBan_Hoadon, FileAttribute.Normal) <> "" Then
                Sign_Pdf_LeTrai_Phai(File_BienBan_Hoadon, MST_KHACHHANG, True)
            End If
        End If

        Application.DoEvents()
        Frm_ScreenProgessBar.Show(Me)
        Frm_ScreenProgessBar.TopMost = True
        Application.DoEvents()
        Path_FTP_Online = DuongDan_FTP_HoaDon(Path_FTP_Online)
        Dim UP_LOAD_OK As Boolean = FTP_UploadFile(File_XML, Path_FTP_Online & ".XML", DANGNHAP_FTP_SERVER, MATKHAU_FTP_SERVER, True)
        If UP_LOAD_OK = True Then
            Dim UP_LOAD_PDF_OK As Boolean = False
            Dim UP_LOAD_BIENBAN_OK As Boolean = False
            Frm_ScreenProgessBar.Dispose()

            ' The PDF has the name Frm_HoaDon gives it, so a lower-case ".xml" gives "name.xml.PDF",
            ' never the invoice's own path.
            Dim File_Temp As String = Replace(Replace(File_XML, ".XML", ""), ".ACP", "") & ".PDF"
            Try
                If Dir(File_Temp, FileAttribute.Normal) <> "" Then
                    Kill(File_Temp)
                End If
            Catch ex As Exception
            End Try

            ' Mode 2 has Frm_HoaDon regenerate the PDF. The old file was deleted first, so finding
            ' it afterwards shows that a new PDF was written.
            Frm_HoaDon.Tham_So(File_XML, 2)
            If Dir(File_Temp, FileAttribute.Normal) <> "" Then
                Application.DoEvents()
                Frm_ScreenProgessBar.Show(Me)
                Frm_ScreenProgessBar.TopMost = True
                Application.DoEvents()
                UP_LOAD_PDF_OK = FTP_UploadFile(File_Temp, Path_FTP_Online & ".PDF", DANGNHAP_FTP_SERVER, MATKHAU_FTP_SERVER, True)
                Frm_ScreenProgessBar.Dispose()
            End If

            If Trim(File_BienBan_Hoadon) <> "" Then
                If Dir(File_BienBan_Hoadon, FileAttribute.Normal) <> "" Then
                    Application.DoEvents()
                    Frm_ScreenProgessBar.Show(Me)
                    Frm_ScreenProgessBar.TopMost = True
                    Application.DoEvents()
                    ' The minutes upload result is stored but not used in the outcome; only the
                    ' XML and PDF uploads count.
                    UP_LOAD_BIENBAN_OK = FTP_UploadFile(File_BienBan_Hoadon, File_BB_Online, DANGNHAP_FTP_SERVER, MATKHAU_FTP_SERVER, True)
                    Frm_ScreenProgessBar.Dispose()
                End If
            End If

            ' When both succeed, the sign button is disabled and the status update decides which
            ' of two messages appears. The handler then exits, skipping the cleanup below.
            If UP_LOAD_OK = True And UP_LOAD_PDF_OK = True Then
                UP_LOAD_OK = Send_TT_HoaDonDT()
                Cmd_KyDienTu.Enabled = False
                If UP_LOAD_OK = True Then
                    MsgBox("Đã thực hiện ký hóa đơn điện tử xong.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                Else
                    MsgBox("Đã ký hóa đơn điện tử nhưng không cập nhật được trạng thái ký lên máy chủ.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                End If
                Exit Sub
            End If
        End If

        ' Xoa file XML
        Frm_ScreenProgessBar.Dispose()
        ' Reached when the XML upload failed, or the PDF was not produced or not uploaded. The
        ' signed local XML is deleted and the window is reset as Cmd_Close does.
        MsgBox("Không Upload hóa đơn điện tử được.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
        Try
            Kill(File_XML)
        Catch ex As Exception
        End Try
        Cmd_Print_HDDT.Enabled = False
        Cmd_Close.Enabled = False
        Cmd_KyDienTu.Enabled = False
        Cmd_Xuat_PDF.Enabled = False
        Cmd_Xuat_XML.Enabled = False
        Cmd_View_PDF.Enabled = False
        Cmd_Xuat_PDF_KhongSoKhong.Enabled = False
        Cmd_Xuat_PDF_ChuyenDoi.Enabled = False
        File_BienBan_Hoadon = ""
        File_BB_Online = ""
        Rib_XemBienBan.Visible = False
        Frm_HoaDon.Dispose()
    End Sub
    ''' <summary>
    ''' Calls UPDATE_KY_HOADON_DOANHNGHIEP with seller and buyer codes, form, symbol, the number
    ''' padded to eight digits and a state of 1. Returns False when the connection fails or anything
    ''' throws, otherwise True.
    ''' </summary>
    Private Function Send_TT_HoaDonDT() As Boolean
        Dim RE_Bol As Boolean = True
        Try
            Dim Data As New DAO.CData_HoadonDT
            Dim Ten_Field() As String = {"@MST_TAO_HD", "@MST_NHAN_HD", "@MAU_HOADON", "@KYHIEU_HOADON", "@SO_HOADON", "@TRANGTHAI_KY"}
            ' Val makes the number numeric before padding: "123" becomes "00000123", and a
            ' non-numeric value becomes "00000000". The integer 1 is stored in the string array as
            ' "1".
            Dim GT_Field() As String = {MST_CONGTY_BAN, MST_KHACHHANG, Mau_Full_HD, KyHieu_Full_HD, Format(Val(So_HoaDon), "00000000"), 1}

            If Data.Connect Then
                Data.ExecuteProcedure_Dataset("UPDATE_KY_HOADON_DOANHNGHIEP", Ten_Field, GT_Field, 5)
                Data.CloseConnect()
            Else
                RE_Bol = False
            End If
            Data = Nothing
        Catch ex As Exception
            RE_Bol = False
        End Try

        Send_TT_HoaDonDT = RE_Bol
    End Function
    ''' <summary>
    ''' ThaydoiDL is cleared before Frm_Print opens, so printing happens only if the dialog sets it
    ''' to True.
    ''' </summary>
    Private Sub Cmd_Print_HDDT_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles Cmd_Print_HDDT.ItemClick
        ThaydoiDL = False
        Frm_Print.ShowDialog(Me)
        If ThaydoiDL = False Then Exit Sub
        Frm_HoaDon.Print_HoaDon()
    End Sub
    ''' <summary>
    ''' Returns the window to its empty state: commands disabled, minutes paths cleared, minutes
    ''' page hidden and the invoice form disposed.
    ''' </summary>
    Private Sub Cmd_Close_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles Cmd_Close.ItemClick
        Cmd_Print_HDDT.Enabled = False
        Cmd_Close.Enabled = False
        Cmd_KyDienTu.Enabled = False
        Cmd_Xuat_PDF.Enabled = False
        Cmd_Xuat_XML.Enabled = False
        Cmd_View_PDF.Enabled = False
        Cmd_Xuat_PDF_KhongSoKhong.Enabled = False
        Cmd_Xuat_PDF_ChuyenDoi.Enabled = False
        File_BienBan_Hoadon = ""
        File_BB_Online = ""
        Rib_XemBienBan.Visible = False
        Frm_HoaDon.Dispose()
    End Sub
    ''' <summary>
    ''' Lets other forms set the mode that the minutes handlers read. Nothing on screen is
    ''' refreshed.
    ''' </summary>
    Public Sub Hien_BienBan(ByVal Pin1 As Integer)
        Pin = Pin1
    End Sub
    ''' <summary>
    ''' Parses the invoice, checks its signature and fills the fields that signing and display read.
    ''' Two layouts are recognised: DLHDon documents set C_D to 1 and DLCTu documents set it to 2.
    ''' It returns False with a message when the file cannot be loaded or the header or seller
    ''' cannot be read.
    ''' </summary>
    Private Function KiemTra_Hoadon(ByVal File_XML As String) As Boolean
        Dim kq As Boolean = True
        Try
            Dim Tmp_Str As String = ""
            Dim C_D As Integer
            Dim xmlnodelist As XmlNodeList
            Dim xmlDoc As XmlDocument = New XmlDocument()
            Dim XmlElements As XmlElement
            ' With no resolver, Load does not fetch external DTDs or entities referenced by the
            ' file.
            xmlDoc.XmlResolver = Nothing
            xmlDoc.Load(File_XML)

            Is_ChuKySo_HopLe = True
            ' The signature result only gates the sign button; a document whose check fails is
            ' still shown.
            If Check_Xml_Sign(File_XML, True, "78") = False Then Is_ChuKySo_HopLe = False

            C_D = 0
            Try
                ' TTChung is searched across the whole document, and the last one wins because the
                ' loop never exits early. A missing child makes InnerText throw, which leaves C_D
                ' at 0 and moves on to the DLCTu layout. C_D becomes 1 whenever the loop finishes
                ' without an exception, including when no TTChung exists.
                XmlElements = xmlDoc.DocumentElement("DLHDon")
                xmlnodelist = xmlDoc.GetElementsByTagName("TTChung")
                For Each D0 In xmlnodelist
                    Mau_Full_HD = Trim(D0("KHMSHDon").InnerText)
                    KyHieu_Full_HD = Trim(D0("KHHDon").InnerText)
                    So_HoaDon = Trim(D0("SHDon").InnerText)
                    So_HoaDon = Format(Val(So_HoaDon), "00000000")
                Next D0
                C_D = 1
            Catch ex As Exception
            End Try

            If C_D = 0 Then
                Try
                    XmlElements = xmlDoc.DocumentElement("DLCTu")
                    xmlnodelist = xmlDoc.GetElementsByTagName("TTChung")
                    For Each D0 In xmlnodelist
                        Mau_Full_HD = Trim(D0("MSCTu").InnerText)
                        KyHieu_Full_HD = Trim(D0("KHCTu").InnerText)
                        So_HoaDon = Trim(D0("SCTu").InnerText)
                        ' This layout pads to seven digits, so "123" becomes "0000123", against
                        ' eight digits for the DLHDon layout.
                        So_HoaDon = Format(Val(So_HoaDon), "0000000")
                    Next D0
                    C_D = 2
                Catch ex As Exception
                End Try
            End If

            If C_D = 0 Then
                MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin hóa đơn.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                kq = False
                Return kq
            End If

            ' These are cleared before reading, so values from a previously opened invoice cannot
            ' remain when the new one lacks them.
            MST_CONGTY_BAN = ""
            MST_KHACHHANG = ""
            'Xoa truong
            Path_FTP_Online = ""
            LogoPath_Online = ""
            WATER_MARK_Online = ""
            If C_D = 1 Then
                Try
                    XmlElements = xmlDoc.DocumentElement("DLHDon")
                    ' Only the first NBan is used. An exception here, such as a missing DLHDon,
                    ' rejects the document.
                    xmlnodelist = XmlElements.GetElementsByTagName("NBan")
                    For Each D0 In xmlnodelist
                        MST_CONGTY_BAN = Trim(D0("MST").InnerText)
                        Exit For
                    Next D0
                Catch ex As Exception
                    MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người bán.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    kq = False
                    Return kq
                End Try

                Try
                    XmlElements = xmlDoc.DocumentElement("DLHDon")
                    ' Each NMua with an MST overwrites the previous one, so the last wins. A buyer
                    ' without MST is skipped and can leave the code blank, which later disables
                    ' signing.
                    xmlnodelist = XmlElements.GetElementsByTagName("NMua")
                    For Each D0 In xmlnodelist
                        Try
                            MST_KHACHHANG = Trim(D0("MST").InnerText)
                        Catch ex As Exception
                        End Try
                    Next D0
                Catch ex As Exception
                End Try
                '.................................. Tim kiem truong
                Try
                    XmlElements = xmlDoc.DocumentElement("DLHDon")
                    ' Each TTin entry is matched on TTruong. LOGO, WATER_MARK and PATH values go
                    ' through giaimaBase64 and are read as UTF-8 text, and PATH is also normalised
                    ' to the configured FTP server.
                    xmlnodelist = XmlElements.GetElementsByTagName("TTin")
                    For Each D0 In xmlnodelist
                        Tmp_Str = Trim(D0("TTruong").InnerText)
                        If Trim(Tmp_Str) = "LOGO" Then
                            LogoPath_Online = Trim(D0("DLieu").InnerText)
                            If Trim(LogoPath_Online) <> "" Then
                                LogoPath_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(LogoPath_Online)))
                            End If
                        End If

                        Tmp_Str = Trim(D0("TTruong").InnerText)
                        If Trim(Tmp_Str) = "WATER_MARK" Then
                            WATER_MARK_Online = Trim(D0("DLieu").InnerText)
                            If Trim(WATER_MARK_Online) <> "" Then
                                WATER_MARK_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(WATER_MARK_Online)))
                            End If
                        End If

                        Tmp_Str = Trim(D0("TTruong").InnerText)
                        If Trim(Tmp_Str) = "PATH" Then
                            Path_FTP_Online = Trim(D0("DLieu").InnerText)
                            If Trim(Path_FTP_Online) <> "" Then
                                Path_FTP_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(Path_FTP_Online)))
                                Path_FTP_Online = DuongDan_FTP_HoaDon(Path_FTP_Online)
                            End If
                        End If
                    Next D0
                Catch ex As Exception
                End Try
                '...................................Ky giu bao gia, Hoa don
                If Trim(MST_KHACHHANG) <> "" And Is_ChuKySo_HopLe = True Then
                    ' Signing is offered when a buyer code exists and the signature check passed.
                    ' It is withdrawn again if any X509SubjectName under DSCKS already contains
                    ' that code, so such a file cannot be signed twice for the same buyer.
                    Cmd_KyDienTu.Enabled = True
                    Try
                        ' If DSCKS is absent, the lookup throws and the button stays enabled.
                        XmlElements = xmlDoc.DocumentElement("DSCKS")
                        xmlnodelist = XmlElements.GetElementsByTagName("X509Data")
                        Dim iii As Integer = 0
                        For Each D0 In xmlnodelist
                            Tmp_Str = Trim(D0("X509SubjectName").InnerText)
                            If Not InStr(Tmp_Str, MST_KHACHHANG) = 0 Then
                                Cmd_KyDienTu.Enabled = False
                                Exit For
                            End If
                        Next D0
                    Catch ex As Exception
                    End Try
                Else
                    Cmd_KyDienTu.Enabled = False
                End If
            ElseIf C_D = 2 Then
                ' In the DLCTu layout, the first code comes from TCTTNhap and the second from NNT.
                ' The sign button is not touched here, so it keeps whatever state it had.
                Try
                    XmlElements = xmlDoc.DocumentElement("DLCTu")
                    xmlnodelist = XmlElements.GetElementsByTagName("TCTTNhap")
                    For Each D0 In xmlnodelist
                        MST_CONGTY_BAN = Trim(D0("MST").InnerText)
                        Exit For
                    Next D0
                Catch ex As Exception
                    MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người bán.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    kq = False
                    Return kq
                End Try

                Try
                    XmlElements = xmlDoc.DocumentElement("DLCTu")
                    xmlnodelist = XmlElements.GetElementsByTagName("NNT")
                    For Each D0 In xmlnodelist
                        Try
                            MST_KHACHHANG = Trim(D0("MST").InnerText)
                        Catch ex As Exception
                        End Try
                    Next D0
                Catch ex As Exception
                End Try
                '...............Tim truong
                Try
                    XmlElements = xmlDoc.DocumentElement("DLCTu")
                    xmlnodelist = XmlElements.GetElementsByTagName("TTin")
                    For Each D0 In xmlnodelist
                        Tmp_Str = Trim(D0("TTruong").InnerText)
                        If Trim(Tmp_Str) = "LOGO" Then
                            LogoPath_Online = Trim(D0("DLieu").InnerText)
                            If Trim(LogoPath_Online) <> "" Then
                                LogoPath_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(LogoPath_Online)))
                            End If
                        End If

                        Tmp_Str = Trim(D0("TTruong").InnerText)
                        If Trim(Tmp_Str) = "WATER_MARK" Then
                            WATER_MARK_Online = Trim(D0("DLieu").InnerText)
                            If Trim(WATER_MARK_Online) <> "" Then
                                WATER_MARK_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(WATER_MARK_Online)))
                            End If
                        End If

                        Tmp_Str = Trim(D0("TTruong").InnerText)
                        If Trim(Tmp_Str) = "PATH" Then
                            Path_FTP_Online = Trim(D0("DLieu").InnerText)
                            If Trim(Path_FTP_Online) <> "" Then
                                Path_FTP_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(Path_FTP_Online)))
                                Path_FTP_Online = DuongDan_FTP_HoaDon(Path_FTP_Online)
                            End If
                        End If
                    Next D0
                Catch ex As Exception
                End Try
            End If

            xmlDoc = Nothing
            xmlnodelist = Nothing
        Catch ex As Exception
            MsgBox("Hóa đơn điện tử không hợp lệ.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
            kq = False
        End Try
        KiemTra_Hoadon = kq
    End Function
    Private Function DuongDan_FTP_HoaDon(ByVal Path_Str As String) As String
        Dim Goc As String = "Ftp://" + FTP_SERVER_HD + "/"
        If InStr(UCase(Path_Str), UCase("Ftp://")) = 0 Then Return Goc + Path_Str
        If Path_Str.StartsWith(Goc, StringComparison.OrdinalIgnoreCase) Then Return Path_Str
        Return ""
    End Function
    Private Sub Cmd_CapNhat_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles Cmd_CapNhat.ItemClick
        CapNhat_Exe_TT78()
    End Sub

    ''' <summary>
    ''' Records in the ELROREX section of File_Config what the updater should fetch, then starts
    ''' CapNhat_Exe_ElroRex.exe from the application folder. If that executable is missing, only the
    ''' config writes happen.
    ''' </summary>
    Private Sub CapNhat_Exe_TT78()
        Write_Str("ELROREX", "CAPNHAT_PHANMEM_TIEUDE", "HOA DON DIEN TU TT78", File_Config)
        Write_Str("ELROREX", "CAPNHAT_PHANMEM", "OK", File_Config)
        Write_Str("ELROREX", "CAPNHAT_PHANMEM_VERSION", UCase(ElvoVio_Version), File_Config)
        Write_Str("ELROREX", "SO_PHANMEM_VERSION", My.Application.Info.Version.Major, File_Config)
        Write_Str("ELROREX", "LOAI_PM", "HOADONDIENTU78", File_Config)
        If Dir(My.Application.Info.DirectoryPath & "\CapNhat_Exe_ElroRex.exe", FileAttribute.Normal) <> "" Then
            Shell(My.Application.Info.DirectoryPath & "\CapNhat_Exe_ElroRex.exe", vbNormalFocus)
        End If
    End Sub

    ''' <summary>
    ''' Writes the shown invoice to the chosen file through Frm_HoaDon.Xuat_PDF with mode 0.
    ''' </summary>
    Private Sub Cmd_Xuat_PDF_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles Cmd_Xuat_PDF.ItemClick
        Dim File_Name As String = ""
        Dim SaveFIleDialog1 As New SaveFileDialog
        SaveFIleDialog1.Filter = TieuDe_ElroRexPro + " (.PDF)|*.PDF"
        If SaveFIleDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            File_Name = SaveFIleDialog1.FileName
            Application.DoEvents()
            Frm_ScreenProgessBar.Show(Me)
            Frm_ScreenProgessBar.TopMost = True
            Application.DoEvents()
            Frm_HoaDon.Xuat_PDF(File_Name, 0)
            Frm_ScreenProgessBar.Dispose()
            MsgBox("Đã thực hiện xong.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
        End If
    End Sub

    ''' <summary>
    ''' Pin 100 calls Hien_BienBan_Huy2 when Loai_HoaDon is 2 and Hien_BienBan_Huy otherwise; Pin
    ''' 200 calls Hien_BienBan_DieuChinh. With any other Pin, nothing is loaded before the form is
    ''' shown modally.
    ''' </summary>
    Private Sub Cmd_XemBienBan_HoaDon_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles Cmd_XemBienBan_HoaDon.ItemClick
        Frm_ScreenProgessBar.Dispose()
        Application.DoEvents()
        Frm_ScreenProgessBar.Show(Me)
        Frm_ScreenProgessBar.TopMost = True
        Application.DoEvents()

        ' A separate instance is used, so the invoice held by the default Frm_HoaDon stays as it
        ' is.
        Dim bb As New Frm_HoaDon()
        If Pin = 100 Then
            If Loai_HoaDon = 2 Then
                bb.Hien_BienBan_Huy2(File_XML, 0, "")
            Else
                bb.Hien_BienBan_Huy(File_XML, 0, "")
            End If
        ElseIf Pin = 200 Then
            bb.Hien_BienBan_DieuChinh(File_XML, 0, "")
        End If
        Frm_ScreenProgessBar.Dispose()
        bb.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Uses the same Frm_Print gate as invoice printing and passes 1 to the chosen minutes method.
    ''' Pin 300 is also handled here, and the separate instance is disposed afterwards.
    ''' </summary>
    Private Sub Cmd_In_BBan_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles Cmd_In_BBan.ItemClick
        ThaydoiDL = False
        Frm_Print.ShowDialog(Me)
        If ThaydoiDL = False Then Exit Sub

        Frm_ScreenProgessBar.Dispose()
        Application.DoEvents()
        Frm_ScreenProgessBar.Show(Me)
        Frm_ScreenProgessBar.TopMost = True
        Application.DoEvents()

        Dim bb As New Frm_HoaDon()
        If Pin = 100 Then
            If Loai_HoaDon = 2 Then
                bb.Hien_BienBan_Huy2(File_XML, 1, "")
            Else
                bb.Hien_BienBan_Huy(File_XML, 1, "")
            End If
        ElseIf Pin = 200 Then
            bb.Hien_BienBan_DieuChinh(File_XML, 1, "")
        ElseIf Pin = 300 Then
            bb.Hien_BienBan_04SaiSot(File_XML, 1, "")
        End If
        Frm_ScreenProgessBar.Dispose()
        bb.Dispose()
    End Sub

    ''' <summary>
    ''' Uses the same selection as printing but passes 2 and the chosen file name. The completion
    ''' message appears even if Pin matched no method.
    ''' </summary>
    Private Sub Cmd_Xuat_PDF_BB_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles Cmd_Xuat_PDF_BB.ItemClick
        Dim File_Name As String = ""
        Dim SaveFIleDialog1 As New SaveFileDialog
        SaveFIleDialog1.Filter = TieuDe_ElroRexPro + " (.PDF)|*.PDF"
        If SaveFIleDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            File_Name = SaveFIleDialog1.FileName
            Application.DoEvents()
            Frm_ScreenProgessBar.Show(Me)
            Frm_ScreenProgessBar.TopMost = True
            Application.DoEvents()
            Dim bb As New Frm_HoaDon()
            If Pin = 100 Then
                If Loai_HoaDon = 2 Then
                    bb.Hien_BienBan_Huy2(File_XML, 2, File_Name)
                Else
                    bb.Hien_BienBan_Huy(File_XML, 2, File_Name)
                End If
            ElseIf Pin = 200 Then
                bb.Hien_BienBan_DieuChinh(File_XML, 2, File_Name)
            ElseIf Pin = 300 Then
                bb.Hien_BienBan_04SaiSot(File_XML, 2, File_Name)
            End If

            Frm_ScreenProgessBar.Dispose()
            bb.Dispose()
            MsgBox("Đã thực hiện xong.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the view with mode 11, then asks for a file to export with mode 11. Cancelling the
    ''' dialog leaves the rebuilt view open.
    ''' </summary>
    Private Sub Cmd_Xuat_PDF_ChuyenDoi_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles Cmd_Xuat_PDF_ChuyenDoi.ItemClick
        'View hoa don
        Frm_HoaDon.Dispose()
        Application.DoEvents()
        Frm_ScreenProgessBar.Show(Me)
        Frm_ScreenProgessBar.TopMost = True
        Application.DoEvents()

        Cmd_Print_HDDT.Enabled = True
        Cmd_Xuat_PDF.Enabled = True
        Cmd_Xuat_XML.Enabled = True
        Cmd_Xuat_XML.Enabled = True
        Cmd_View_PDF.Enabled = True
        Cmd_Xuat_PDF_KhongSoKhong.Enabled = True
        Cmd_Close.Enabled = True

        Frm_HoaDon.MdiParent = Me
        Frm_HoaDon.Tham_So(File_XML, 11)

        Frm_HoaDon.Show()
        Frm_ScreenProgessBar.Dispose()
        Dim File_Name As String = ""
        Dim SaveFIleDialog1 As New SaveFileDialog
        SaveFIleDialog1.Filter = TieuDe_ElroRexPro + " (.PDF)|*.PDF"
        If SaveFIleDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            File_Name = SaveFIleDialog1.FileName
            Application.DoEvents()
            Frm_ScreenProgessBar.Show(Me)
            Frm_ScreenProgessBar.TopMost = True
            Application.DoEvents()
            Frm_HoaDon.Xuat_PDF(File_Name, 11)
            Frm_ScreenProgessBar.Dispose()
            MsgBox("Đã thực hiện xong.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
        End If
    End Sub

    ''' <summary>
    ''' Each click flips KhongHien_So_0000 and rebuilds the view with mode 0: the first click sets
    ''' it True, the second back to False. KhongHien_So_0000_GOC stays True until a new invoice is
    ''' opened or a handed-over view resets it.
    ''' </summary>
    Private Sub Cmd_Xuat_PDF_KhongSoKhong_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles Cmd_Xuat_PDF_KhongSoKhong.ItemClick
        KhongHien_So_0000_GOC = True
        KhongHien_So_0000 = Not KhongHien_So_0000

        Frm_HoaDon.Dispose()
        Application.DoEvents()
        Frm_ScreenProgessBar.Show(Me)
        Frm_ScreenProgessBar.TopMost = True
        Application.DoEvents()

        Cmd_Print_HDDT.Enabled = True
        Cmd_Xuat_PDF.Enabled = True
        Cmd_Xuat_XML.Enabled = True
        Cmd_View_PDF.Enabled = True
        Cmd_Xuat_PDF_KhongSoKhong.Enabled = True
        Cmd_Close.Enabled = True

        Frm_HoaDon.MdiParent = Me
        Frm_HoaDon.Tham_So(File_XML, 0)

        Frm_HoaDon.Show()
        Frm_ScreenProgessBar.Dispose()
        
    End Sub

    ''' <summary>
    ''' Opens the PDF beside the invoice, found by removing .XML and .ACP and appending .PDF. When
    ''' no such file exists, nothing happens.
    ''' </summary>
    Private Sub Cmd_View_PDF_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles Cmd_View_PDF.ItemClick
        Dim File_PDF As String = File_XML

        File_PDF = Replace(File_XML, ".XML", "")
        File_PDF = Replace(File_PDF, ".ACP", "")
        File_PDF = File_PDF & ".PDF"
        If Dir(File_PDF, FileAttribute.Normal) <> "" Then
            Try
                ' Process.Start opens the file with its associated viewer. If that throws, the
                ' file goes to xdg-open on Unix or to Explorer elsewhere, and a second failure is
                ' ignored.
                System.Diagnostics.Process.Start(File_PDF)
            Catch ex As Exception
                Try
                    Shell(If(Environment.OSVersion.Platform = PlatformID.Unix, "xdg-open """ & File_PDF & """", "EXPLORER.EXE  " & File_PDF), vbNormalFocus)
                Catch ex1 As Exception
                End Try
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Saves a copy of the loaded invoice file to the chosen path; FileCopy overwrites any file
    ''' already there.
    ''' </summary>
    Private Sub Cmd_Xuat_XML_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles Cmd_Xuat_XML.ItemClick
        Dim File_Name As String = ""
        Dim SaveFIleDialog1 As New SaveFileDialog
        SaveFIleDialog1.Filter = TieuDe_ElroRexPro + " (.XML)|*.XML"
        If SaveFIleDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            File_Name = SaveFIleDialog1.FileName
            FileCopy(File_XML, File_Name)
            MsgBox("Đã thực hiện xong.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
        End If
    End Sub
End Class
