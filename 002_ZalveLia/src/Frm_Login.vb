Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid
''' <summary>
''' Logs a user in by hashing the typed password with MaHoa_MD5 and comparing it with the hash
''' stored in the INI file under "MK_" plus the normalized MST. It also registers an MST on a second
''' panel of the same form, writing the values the login path later reads. Registration writes the
''' password hash, the last-used MST and an optional CCCD to the INI file, and the unit name to the
''' registry via SaveSetting. A successful login fills the shared globals MST_CongTy, MaCCCD_CongTy
''' and Ten_CongTy before hiding this form and showing Main_Hoadon.
''' </summary>
Public Class Frm_Login

    ''' <summary>
    ''' Activated fires each time the form regains focus. When Load has prefilled the MST, focus
    ''' goes straight to the password box.
    ''' </summary>
    Private Sub Frm_Login_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Try
            If Trim(Txt_Username.Text) <> "" Then
                Txt_Password.Focus()
            Else
                Txt_Username.Focus()
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Frm_Login_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TieuDe_ElroRexPro = "ElroRex Hợp đồng điện tử"
        Try
            ' MST_DANGNHAP holds the MST most recently registered. Its unit name is looked up in
            ' the registry keyed by that MST, with "" as the default when none was saved.
            Txt_Username.Text = Trim(Getini_Str("ELROREX_HOPDONG_DIENTU", "MST_DANGNHAP", File_Config))
            Lbl_DVSD.Text = Trim(GetSetting("HOPDONG_DIENTU_", "THONGTIN_DONVI", Txt_Username.Text, ""))
            Txt_Password.Text = ""
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Cmd_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_OK.Click
        ChapNhan_Lenh()
    End Sub
    Private Sub ChapNhan_Lenh()
        Dim Pass_Login, Pass_Username, MK As String
        If Trim(Txt_Username.Text) = "" Then
            MsgBox("Bạn không nhập MST.", MsgBoxStyle.Exclamation, TieuDe_ElroRexPro)
            Txt_Username.Focus()
            Exit Sub
        ElseIf Trim(Txt_Username.Text) <> "" Then
            ' Normalizes the MST before it is used as a key: spaces, apostrophes and dots are
            ' removed and underscores become hyphens. For example, "010 123.4567_001" becomes
            ' "0101234567-001", which has 14 characters and so goes to KiemTra_MaSoThue.
            Txt_Username.Text = Replace(Trim(Txt_Username.Text), " ", "")
            Txt_Username.Text = Trim(Replace(Txt_Username.Text, "'", ""))
            Txt_Username.Text = Trim(Replace(Txt_Username.Text, ".", ""))
            Txt_Username.Text = Trim(Replace(Txt_Username.Text, "_", "-"))
            ' A 12-character value skips the MST check. Lengths other than 10 and 14 are not
            ' passed to KiemTra_MaSoThue here and go on to the password step.
            If Len(Trim(Txt_Username.Text)) = 12 Then
            ElseIf Len(Trim(Txt_Username.Text)) = 10 Or Len(Trim(Txt_Username.Text)) = 14 Then
                If KiemTra_MaSoThue(Trim(Txt_Username.Text), True) = False Then
                    Txt_Username.Focus()
                    Exit Sub
                End If
            End If
        End If

        If Trim(Txt_Password.Text) = "" Then
            MsgBox("Bạn không nhập mật khẩu.", MsgBoxStyle.Exclamation, TieuDe_ElroRexPro)
            Txt_Password.Focus()
            Exit Sub
        End If
        ' Only hashes are compared, so the stored value must come from the same MaHoa_MD5 call
        ' made at registration.
        Pass_Login = MaHoa_MD5(Trim(Txt_Password.Text))

        Pass_Username = Trim(Getini_Str("ELROREX_HOPDONG_DIENTU", "MK_" & Trim(Txt_Username.Text), File_Config))
        If Pass_Login <> Pass_Username Then
            MsgBox("Không tìm thấy mật khẩu.", MsgBoxStyle.Exclamation, TieuDe_ElroRexPro)
            Txt_Password.Focus()
            Exit Sub
        End If

        ' These globals must be set before Main_Hoadon is shown, since that form is opened right
        ' after with nothing passed to it.
        MST_CongTy = Trim(Txt_Username.Text)
        MaCCCD_CongTy = Trim(Getini_Str("ELROREX_HOPDONG_DIENTU", "CCCD_DANGNHAP_" & Trim(Txt_Username.Text), File_Config))
        Lbl_DVSD.Text = Trim(GetSetting("HOPDONG_DIENTU_", "THONGTIN_DONVI", Txt_Username.Text, ""))
        Ten_CongTy = Trim(Lbl_DVSD.Text)

        ' Hide keeps this form alive rather than closing it.
        Me.Hide()
        Main_Hoadon.Show()
    End Sub
    Private Sub Cmd_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_Exit.Click
        ' End terminates the process at once, and Application.Exit is used only if that throws.
        Try
            End
        Catch
            System.Windows.Forms.Application.Exit()
        End Try
    End Sub

    Private Sub Cmd_ThemMST_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_ThemMST.Click
        Me.Text = "Đăng ký MST sử dụng hợp đồng điện tử"
        Panel_Login.Visible = False
        Panel_DangKy.Visible = True
        Txt_MST_DangKy.Focus()
    End Sub

    Private Sub Cmd_DangKy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_DangKy.Click
        Dim MK_DangKy, MK_GoLai, MK_DangKy_MaHoa, MST As String
        If Trim(Txt_MST_DangKy.Text) = "" Then
            MsgBox("Bạn không nhập MST.", MsgBoxStyle.Exclamation, TieuDe_ElroRexPro)
            Txt_MST_DangKy.Focus()
            Exit Sub
        ElseIf Trim(Txt_MST_DangKy.Text) <> "" Then
            ' Applies the same normalization as the login path, so the INI keys written here match
            ' the keys read at login.
            Txt_MST_DangKy.Text = Replace(Trim(Txt_MST_DangKy.Text), " ", "")
            Txt_MST_DangKy.Text = Trim(Replace(Txt_MST_DangKy.Text, "'", ""))
            Txt_MST_DangKy.Text = Trim(Replace(Txt_MST_DangKy.Text, ".", ""))
            Txt_MST_DangKy.Text = Trim(Replace(Txt_MST_DangKy.Text, "_", "-"))
            ' Unlike login, registration rejects any length other than 10, 12 or 14.
            If Len(Trim(Txt_MST_DangKy.Text)) = 10 Or Len(Trim(Txt_MST_DangKy.Text)) = 14 Then
                If KiemTra_MaSoThue(Trim(Txt_MST_DangKy.Text), True) = False Then
                    Txt_MST_DangKy.Focus()
                    Exit Sub
                End If
            ElseIf Len(Trim(Txt_MST_DangKy.Text)) = 12 Then
            Else
                MsgBox("MST hoặc CCCD không hợp lệ.", MsgBoxStyle.Exclamation, TieuDe_ElroRexPro)
                Txt_MST_DangKy.Focus()
                Exit Sub
            End If
        End If
        ' CCCD is optional, and only its length of 12 is checked.
        If Trim(Txt_CCCD.Text) <> "" Then
            If Len(Trim(Txt_CCCD.Text)) = 12 Then
            Else
                MsgBox("CCCD không hợp lệ, phải nhập 12 số.", MsgBoxStyle.Exclamation, TieuDe_ElroRexPro)
                Txt_CCCD.Focus()
                Exit Sub
            End If
        End If
        If Trim(Txt_MK_DangKy.Text) = "" Then
            MsgBox("Bạn không nhập mật khẩu.", MsgBoxStyle.Exclamation, TieuDe_ElroRexPro)
            Txt_MK_DangKy.Focus()
            Exit Sub
        ElseIf Trim(Txt_MK_DangKy.Text) = "" Then
            MsgBox("Bạn không nhập mật khẩu.", MsgBoxStyle.Exclamation, TieuDe_ElroRexPro)
            Txt_MK_DangKy.Focus()
            Exit Sub
        ElseIf Trim(Txt_MK_GoLai.Text) = "" Then
            MsgBox("Bạn không nhập gõ lại mật khẩu.", MsgBoxStyle.Exclamation, TieuDe_ElroRexPro)
            Txt_MK_GoLai.Focus()
            Exit Sub
        ElseIf Trim(Txt_MK_DangKy.Text) <> Trim(Txt_MK_GoLai.Text) Then
            MsgBox("Bạn nhập Mật khẩu và gõ lại mật khẩu không giống nhau.", MsgBoxStyle.Exclamation, TieuDe_ElroRexPro)
            Txt_MK_GoLai.Focus()
            Exit Sub
        End If

        ' Only the hash of the password is stored. MST_DANGNHAP is overwritten, so the newest
        ' registration is the one prefilled on the next Load.
        MK_DangKy_MaHoa = MaHoa_MD5(Trim(Txt_MK_DangKy.Text))
        SaveSetting("HOPDONG_DIENTU_", "THONGTIN_DONVI", Txt_MST_DangKy.Text, Trim(Txt_Ten_DangKy.Text))
        Write_Str("ELROREX_HOPDONG_DIENTU", "MK_" & Trim(Txt_MST_DangKy.Text), MK_DangKy_MaHoa, File_Config)
        Write_Str("ELROREX_HOPDONG_DIENTU", "MST_DANGNHAP", Trim(Txt_MST_DangKy.Text), File_Config)
        If Trim(Txt_CCCD.Text) <> "" Then
            Write_Str("ELROREX_HOPDONG_DIENTU", "CCCD_DANGNHAP_" & Trim(Txt_MST_DangKy.Text), Trim(Txt_CCCD.Text), File_Config)
        End If
        ' Returns to the login panel with the MST and unit name already filled in, leaving only
        ' the password to type.
        Txt_Username.Text = Trim(Txt_MST_DangKy.Text)
        Lbl_DVSD.Text = Trim(Txt_Ten_DangKy.Text)
        Panel_DangKy.Visible = False
        Panel_Login.Visible = True
        Txt_Password.Focus()
    End Sub

    Private Sub Cmd_Thoat_DangKy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_Thoat_DangKy.Click
        Me.Text = TieuDe_ElroRexPro
        Panel_DangKy.Visible = False
        Panel_Login.Visible = True
        Txt_Password.Focus()
    End Sub

    ''' <summary>
    ''' Refreshes the unit name from the registry whenever the MST box gains focus, so it follows
    ''' whatever MST is currently typed.
    ''' </summary>
    Private Sub Txt_Username_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Username.GotFocus
        Try
            Lbl_DVSD.Text = Trim(GetSetting("HOPDONG_DIENTU_", "THONGTIN_DONVI", Txt_Username.Text, ""))
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Txt_Password_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Password.KeyDown
        ' Enter in the password box submits the login exactly as the OK button does.
        If e.KeyCode = Keys.Return Then ChapNhan_Lenh()
    End Sub
End Class
