' ZalveLia: the start, registering an MST, logging in, changing the password and the main window's buttons,
' driven through the program's own forms (default instances, as the program joins them); then the rules they rest on.
Imports System.IO
Imports ZalveLia

' What every ZalveLia test shares: a clean program folder (CONFIG.INI, DATABASE\) and registry, message boxes and
' modal forms answered by Dialogs, and the program's forms closed at the end.
Public MustInherit Class ZalveLiaCase
    Implements IDisposable

    Protected Const Mst As String = "0312345673", Cccd As String = "079123456789", Pass As String = "abc123"
    Protected ReadOnly Bin As String = AppDomain.CurrentDomain.BaseDirectory
    Protected ReadOnly Boxes As New Dialogs

    Protected Sub New()
        Clean()
    End Sub

    Friend ReadOnly Property Forms As Global.ZalveLia.My.MyProject.MyForms
        Get
            Return Global.ZalveLia.My.MyProject.Forms
        End Get
    End Property

    Protected Function Config(ByVal Section As String, ByVal Key As String) As String
        Return Trim(Getini_Str(Section, Key, File_Config))
    End Function

    ' An MST registered as Frm_Login's "Đăng ký" leaves it: password MD5, last MST, CCCD, unit name.
    Protected Sub Registered(Optional ByVal WithCccd As Boolean = True)
        Write_Str("ELROREX_HOPDONG_DIENTU", "MK_" & Mst, MaHoa_MD5(Pass), File_Config)
        Write_Str("ELROREX_HOPDONG_DIENTU", "MST_DANGNHAP", Mst, File_Config)
        If WithCccd Then Write_Str("ELROREX_HOPDONG_DIENTU", "CCCD_DANGNHAP_" & Mst, Cccd, File_Config)
        SaveSetting("HOPDONG_DIENTU_", "THONGTIN_DONVI", Mst, "Công ty Khách Hàng")
    End Sub

    ' Types the MST and password into the login window and clicks "Đăng nhập"; gives the main window when it opens.
    Protected Function Login(Optional ByVal Password As String = Pass, Optional ByVal User As String = Mst) As Main_Hoadon
        Dim F = Forms.Frm_Login
        F.Show()
        F.Txt_Username.Text = User
        F.Txt_Password.Text = Password
        F.Cmd_OK.PerformClick()
        Dialogs.Pump(Function() Shown(Of Main_Hoadon)() IsNot Nothing, 1)
        Return Shown(Of Main_Hoadon)()
    End Function

    Protected Shared Function Shown(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T).FirstOrDefault(Function(F) F.Visible AndAlso Not F.IsDisposed)
    End Function

    Private Sub Clean()
        File.Delete(Path.Combine(Bin, "CONFIG.INI"))
        If Directory.Exists(Path.Combine(Bin, "DATABASE")) Then Directory.Delete(Path.Combine(Bin, "DATABASE"), True)
        For Each Key In {Mst, Cccd}
            Try
                DeleteSetting("HOPDONG_DIENTU_", "THONGTIN_DONVI", Key)
            Catch ex As ArgumentException
            End Try
        Next
    End Sub

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        For Each F In Application.OpenForms.Cast(Of Form).ToList()
            F.Dispose()
        Next
        Boxes.Dispose()
        Clean()
    End Sub
End Class

<Collection("ZalveLia")>
Public Class ZalveLiaStartTests
    Inherits ZalveLiaCase

    ' The login window shows the last registered MST and the unit name saved for it.
    <Fact>
    Public Sub Start_ShowsLastMstAndItsUnitName()
        Registered()
        Dim F = Forms.Frm_Login
        F.Show()
        Assert.Equal(Mst, F.Txt_Username.Text)
        Assert.Equal("Công ty Khách Hàng", F.Lbl_DVSD.Text)
    End Sub

    ' "Đăng ký MST mới" then "Chấp nhận" writes the password's MD5, the MST and the CCCD to CONFIG.INI and the
    ' unit name to the registry, and goes back to the login panel with that MST.
    <Fact>
    Public Sub Register_WritesPasswordHashMstAndCccd()
        Dim F = Forms.Frm_Login
        F.Show()
        F.Cmd_ThemMST.PerformClick()
        Assert.True(F.Panel_DangKy.Visible)
        F.Txt_MST_DangKy.Text = " 0312.345.673 "
        F.Txt_Ten_DangKy.Text = "Công ty Khách Hàng"
        F.Txt_CCCD.Text = Cccd
        F.Txt_MK_DangKy.Text = Pass
        F.Txt_MK_GoLai.Text = Pass
        F.Cmd_DangKy.PerformClick()
        Assert.Empty(Boxes.Messages)
        Assert.Equal("e99a18c428cb38d5f260853678922e03", Config("ELROREX_HOPDONG_DIENTU", "MK_" & Mst))
        Assert.Equal(Mst, Config("ELROREX_HOPDONG_DIENTU", "MST_DANGNHAP"))
        Assert.Equal(Cccd, Config("ELROREX_HOPDONG_DIENTU", "CCCD_DANGNHAP_" & Mst))
        Assert.Equal("Công ty Khách Hàng", GetSetting("HOPDONG_DIENTU_", "THONGTIN_DONVI", Mst, ""))
        Assert.True(F.Panel_Login.Visible)
        Assert.Equal(Mst, F.Txt_Username.Text)
    End Sub

    ' Registration refuses a bad MST or CCCD and an empty or unequal password, each with its message, and writes
    ' nothing; a 12-digit MST (a CCCD) needs no checksum.
    <Fact>
    Public Sub Register_RefusesBadInputWithItsMessage()
        Dim F = Forms.Frm_Login
        F.Show()
        F.Cmd_ThemMST.PerformClick()
        Dim Try1 = Function(M As String, C As String, P1 As String, P2 As String) As String
                       Boxes.Messages.Clear()
                       F.Txt_MST_DangKy.Text = M : F.Txt_CCCD.Text = C : F.Txt_MK_DangKy.Text = P1 : F.Txt_MK_GoLai.Text = P2
                       F.Cmd_DangKy.PerformClick()
                       Return String.Join("|", Boxes.Messages)
                   End Function
        Assert.Equal("Mã số thuế không hợp lệ", Try1("0312345678", "", Pass, Pass))
        Assert.Equal("MST hoặc CCCD không hợp lệ.", Try1("03123456731", "", Pass, Pass))
        Assert.Equal("CCCD không hợp lệ, phải nhập 12 số.", Try1(Mst, "07912345678", Pass, Pass))
        Assert.Equal("Bạn không nhập mật khẩu.", Try1(Mst, "", " ", Pass))
        Assert.Equal("Bạn không nhập gõ lại mật khẩu.", Try1(Mst, "", Pass, ""))
        Assert.Equal("Bạn nhập Mật khẩu và gõ lại mật khẩu không giống nhau.", Try1(Mst, "", Pass, "abc124"))
        Assert.False(File.Exists(File_Config))
        Assert.Equal("", Try1(Cccd, "", Pass, Pass))
        Assert.Equal(Cccd, Config("ELROREX_HOPDONG_DIENTU", "MST_DANGNHAP"))
    End Sub

    ' The right password opens the main window with the unit's MST, CCCD and name; a wrong one is refused.
    <Fact>
    Public Sub Login_OpensMainWindowOnlyWithTheRightPassword()
        Registered()
        Assert.Null(Login("abc124"))
        Assert.Equal({"Không tìm thấy mật khẩu."}, Boxes.Messages)
        Assert.NotNull(Login())
        Assert.False(Forms.Frm_Login.Visible)
        Assert.Equal({Mst, Cccd, "Công ty Khách Hàng"}, {MST_CongTy, MaCCCD_CongTy, Ten_CongTy})
    End Sub

    ' "Thay đổi mật khẩu" sets a new password for the logged-in MST, also when another was registered after it
    ' and when it is a 12-digit CCCD; the old one no longer logs in.
    <Fact>
    Public Sub ChangePassword_NewPasswordLogsIn()
        Registered()
        Write_Str("ELROREX_HOPDONG_DIENTU", "MK_" & Cccd, MaHoa_MD5(Pass), File_Config)
        Write_Str("ELROREX_HOPDONG_DIENTU", "MST_DANGNHAP", Cccd, File_Config)
        For Each User In {Mst, Cccd}
            Dim Main = Login(Pass, User)
            Boxes.OnForm(Of Frm_Thaydoi_MK)(Sub(F)
                                               F.Txt_MK_DangKy.Text = "moi456"
                                               F.Txt_MK_GoLai.Text = "moi456"
                                               F.BeginInvoke(New Action(Sub()
                                                                            F.Cmd_DangKy.PerformClick()
                                                                            F.Dispose()
                                                                        End Sub))
                                           End Sub)
            Main.Cmd_Doi_MK.PerformClick()
            Assert.Equal(MaHoa_MD5("moi456"), Config("ELROREX_HOPDONG_DIENTU", "MK_" & User))
            Main.Cmd_Chuyen_MST.PerformClick()
        Next
        Assert.Null(Login(Pass))
        Assert.NotNull(Login("moi456"))
    End Sub

    ' "Chuyển MST khác" goes back to the login window; "Cập nhật Exe mới" writes the updater's keys and starts
    ' CapNhat_Exe_ElroRex.exe when it is there; "Thoát" closes the program.
    <Fact>
    Public Sub MainButtons_SwitchUpdateAndExit()
        Registered()
        Dim Main = Login()
        Main.Cmd_Chuyen_MST.PerformClick()
        Assert.True(Main.IsDisposed)
        Assert.True(Forms.Frm_Login.Visible)

        ' The updater here is a script that leaves a mark in the working folder when it runs.
        Dim Updater = Path.Combine(Bin, "CapNhat_Exe_ElroRex.exe"), Mark = Path.Combine(Environment.CurrentDirectory, "updater-ran.txt")
        File.WriteAllText(Updater, "#!/bin/sh" & vbLf & "echo ran > updater-ran.txt" & vbLf)
        Process.Start("chmod", "+x """ & Updater & """").WaitForExit()
        Try
            Main = Login()
            Main.Cmd_CapNhat.PerformClick()
            Assert.Equal({"HOP DONG DIEN TU", "OK", "ELROREX9.1", "HOPDONGDIENTU"}, {Config("ELROREX", "CAPNHAT_PHANMEM_TIEUDE"), Config("ELROREX", "CAPNHAT_PHANMEM"), Config("ELROREX", "CAPNHAT_PHANMEM_VERSION"), Config("ELROREX", "LOAI_PM")})
            Assert.Equal(GetType(Main_Hoadon).Assembly.GetName().Version.Major.ToString(), Config("ELROREX", "SO_PHANMEM_VERSION"))
            Assert.True(Dialogs.Pump(Function() File.Exists(Mark), 10))
        Finally
            File.Delete(Updater)
            File.Delete(Mark)
        End Try

        Main.Button_Thoat.PerformClick()
        Assert.True(Dialogs.Pump(Function() Application.OpenForms.Count = 0, 5))
    End Sub
End Class

' The checks the login and registration rest on.
<Collection("ZalveLia")>
Public Class ZalveLiaRuleTests

    ' KiemTra_MaSoThue: 10 digits whose last is 10 - (weighted sum mod 11), or those 10 then "-" and 3 digits.
    <Fact>
    Public Sub TaxCodeCheck_WeightsLengthAndBranchSuffix()
        Assert.True(KiemTra_MaSoThue("0312345673", False))
        Assert.True(KiemTra_MaSoThue("0100109106", False))
        Assert.False(KiemTra_MaSoThue("0312345674", False))
        Assert.False(KiemTra_MaSoThue("0100109160", False))
        Assert.True(KiemTra_MaSoThue("0312345673-001", False))
        Assert.False(KiemTra_MaSoThue("0312345674-001", False))
        Assert.False(KiemTra_MaSoThue("0312345673_001", False))
        Assert.False(KiemTra_MaSoThue("0312345673-0A1", False))
        Assert.False(KiemTra_MaSoThue("031234567", False))
        Assert.False(KiemTra_MaSoThue("03123456730", False))
        Assert.False(KiemTra_MaSoThue("03123A5673", False))
    End Sub
End Class
