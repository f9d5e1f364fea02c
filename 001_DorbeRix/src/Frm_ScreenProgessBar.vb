' Shows a wait splash screen whose message starts in the selected language on load; callers can
' later replace the message with Ten_Label or show a title with Hien_Tile, and clicking the
' message label or Cmd_Thoat disposes the screen.
Imports DevExpress.XtraSplashScreen

Public Class Frm_ScreenProgessBar
    Inherits DevExpress.XtraSplashScreen.SplashScreen

#Region "Auto Generated Code"
    Public Enum SplashScreenCommand
        SomeCommandId
    End Enum
#End Region

    Public Overrides Sub ProcessCommand(cmd As [Enum], arg As Object)
        MyBase.ProcessCommand(cmd, arg)
    End Sub

    Private Sub labelControl2_Click(sender As [Object], e As EventArgs) Handles labelControl2.Click
        Me.Dispose()
    End Sub

    Private Sub SplashScreen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Any setting other than the exact value "VIETNAMESSE" takes message 527 from Language.
        If NgonNgu_VietNam_English <> "VIETNAMESSE" Then
            labelControl2.Text = Language(527)
        Else
            labelControl2.Text = "Đang thực hiện ..."
        End If
        Me.Cursor = Cursors.WaitCursor
    End Sub

    Public Sub Ten_Label(ByVal Ten As String)
        labelControl2.Text = Ten
        Me.Cursor = Cursors.WaitCursor
    End Sub
    Public Sub Hien_Tile(ByVal Ten As String)
        Lbl_Tile.Text = Ten
        Lbl_Tile.Visible = True
    End Sub

    Private Sub Cmd_Thoat_Click(sender As Object, e As EventArgs) Handles Cmd_Thoat.Click
        Me.Dispose()
    End Sub
End Class
