''' <summary>
''' Collects a tax code, a unit name and a password typed twice, checks them, then saves the name in
''' the registry and an MD5 hash of the password into File_Config. ThayDoi_MatKhau switches the form
''' into password-change mode: it locks the tax code to MST_CongTy, loads the saved name and shows
''' the input panel. Cmd_DangKy_Click validates, saves and disposes the form. Is_Thaydoi_MK tells
''' the exit button whether to close the form or only hide the panel.
''' </summary>
Public Class Frm_Thaydoi_MK
    ''' <summary>
    ''' Set only by ThayDoi_MatKhau and cleared by the exit handler, which then re-enables the tax
    ''' code field.
    ''' </summary>
    Dim Is_Thaydoi_MK As Boolean = False
    Private Sub Frm_Login_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Try
            Txt_MK_DangKy.Focus()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Frm_Login_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        TieuDe_ElroRexPro = "ElroRex Hợp đồng điện tử"
    End Sub
    Public Sub ThayDoi_MatKhau()
        Is_Thaydoi_MK = True
        Me.Text = "Thay đổi mật khẩu"
        Try

            Txt_MST_DangKy.Enabled = False
            Txt_MST_DangKy.Text = Trim(MST_CongTy)
            ' The name is kept under registry section THONGTIN_DONVI, keyed by the tax code; it is
            ' empty when nothing was saved.
            Txt_Ten_DangKy.Text = Trim(GetSetting("HOPDONG_DIENTU_", "THONGTIN_DONVI", Txt_MST_DangKy.Text, ""))

            Panel_DangKy.Visible = True
            Txt_MK_DangKy.Focus()

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Registration mode: the tax code field stays editable, unlike in ThayDoi_MatKhau.
    ''' </summary>
    Private Sub Cmd_ThemMST_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Text = "Đăng ký MST sử dụng hợp đồng điện tử"
        Panel_DangKy.Visible = True
        Txt_MST_DangKy.Focus()
    End Sub
    Private Sub Cmd_DangKy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_DangKy.Click
        If Trim(Txt_MST_DangKy.Text) = "" Then
            MsgBox("Bạn không nhập MST.", MsgBoxStyle.Exclamation, TieuDe_ElroRexPro)
            Txt_MST_DangKy.Focus()
            Exit Sub
        ElseIf Trim(Txt_MST_DangKy.Text) <> "" Then
            ' Normalises the code, e.g. " 0101.234'567_001" becomes "0101234567-001" after
            ' removing spaces, apostrophes and dots and turning underscores into hyphens.
            Txt_MST_DangKy.Text = Replace(Trim(Txt_MST_DangKy.Text), " ", "")
            Txt_MST_DangKy.Text = Trim(Replace(Txt_MST_DangKy.Text, "'", ""))
            Txt_MST_DangKy.Text = Trim(Replace(Txt_MST_DangKy.Text, ".", ""))
            Txt_MST_DangKy.Text = Trim(Replace(Txt_MST_DangKy.Text, "_", "-"))

            ' KiemTra_MaSoThue runs only for 10- or 14-character codes, and a False result stops
            ' the save.
            If Len(Trim(Txt_MST_DangKy.Text)) = 10 Or Len(Trim(Txt_MST_DangKy.Text)) = 14 Then
                If KiemTra_MaSoThue(Trim(Txt_MST_DangKy.Text), True) = False Then
                    Txt_MST_DangKy.Focus()
                    Exit Sub
                End If
            End If
        End If

        If Trim(Txt_MK_DangKy.Text) = "" Then
            MsgBox("Bạn không nhập mật khẩu.", MsgBoxStyle.Exclamation, TieuDe_ElroRexPro)
            Txt_MK_DangKy.Focus()
            Exit Sub
        End If

        If Trim(Txt_MK_DangKy.Text) = "" Then
            MsgBox("Bạn không nhập mật khẩu.", MsgBoxStyle.Exclamation, TieuDe_ElroRexPro)
            Txt_MK_DangKy.Focus()
            Exit Sub
        End If

        If Trim(Txt_MK_GoLai.Text) = "" Then
            MsgBox("Bạn không nhập gõ lại mật khẩu.", MsgBoxStyle.Exclamation, TieuDe_ElroRexPro)
            Txt_MK_GoLai.Focus()
            Exit Sub
        End If

        ' Both entries are trimmed first, so leading or trailing spaces do not count as a
        ' difference.
        If Trim(Txt_MK_DangKy.Text) <> Trim(Txt_MK_GoLai.Text) Then
            MsgBox("Bạn nhập Mật khẩu và gõ lại mật khẩu không giống nhau.", MsgBoxStyle.Exclamation, TieuDe_ElroRexPro)
            Txt_MK_GoLai.Focus()
            Exit Sub
        End If

        Dim Chuoi_MaHoa As String = MaHoa_MD5(Trim(Txt_MK_DangKy.Text))
        SaveSetting("HOPDONG_DIENTU_", "THONGTIN_DONVI", Txt_MST_DangKy.Text, Trim(Txt_Ten_DangKy.Text))

        ' Each tax code gets its own hashed password key "MK_" plus the code, and MST_DANGNHAP
        ' records the code just saved.
        Write_Str("ELROREX_HOPDONG_DIENTU", "MK_" & Trim(Txt_MST_DangKy.Text), Chuoi_MaHoa, File_Config)
        Write_Str("ELROREX_HOPDONG_DIENTU", "MST_DANGNHAP", Trim(Txt_MST_DangKy.Text), File_Config)


        Me.Dispose()
    End Sub
    ''' <summary>
    ''' In registration mode this only hides the panel and leaves the form open.
    ''' </summary>
    Private Sub Cmd_Thoat_DangKy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_Thoat_DangKy.Click

        Me.Text = TieuDe_ElroRexPro
        Me.Panel_DangKy.Visible = False

        If Is_Thaydoi_MK = True Then
            Txt_MST_DangKy.Enabled = True
            Is_Thaydoi_MK = False
            Me.Dispose()
        End If
    End Sub
End Class
