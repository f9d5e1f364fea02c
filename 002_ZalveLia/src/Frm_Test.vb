' Digitally signs PDF files through Sign_Pdf_LeTrai_Phai, passing the trimmed MST_CongTy value and
' False. The user first picks a PDF with the browse button, which fills Txt_Path and enables both
' signing buttons. One button signs just that file, and the other signs every PDF in the same
' folder. Both signing handlers stop with a warning while Txt_Path is blank.
Imports System.Data.SqlClient
Public Class Frm_Test
    Dim File_HopDong, File_HopDong_Word As String

    Dim TenCongTy_TaoHD As String
    Dim DBS As SqlConnection = Nothing
    Dim MyStr1 As String

    Dim Ds As New DataSet
    Dim Tbl_HD As DataTable
    Dim MA_Hopdong As String

    ''' <summary>
    ''' Signs each PDF in the folder of the chosen file and counts the successes. For example, three
    ''' files with one failed signature end with "2 of 3".
    ''' </summary>
    Private Sub Cmd_XemPDF_Click(sender As System.Object, e As System.EventArgs) Handles Cmd_XemPDF.Click
        Dim Dir As IO.DirectoryInfo
        Dim FileArr() As IO.FileInfo, FileDat As IO.FileInfo
        Dim OK As Boolean = False
        Dim Path_PDF As String = ""
        Dim I1 As Integer
        Dim Ky_ThanhCong As Integer = 0

        If Trim(Txt_Path.Text) = "" Then
            MsgBox("Bạn chưa chọn đường dẫn thư muc", MsgBoxStyle.Exclamation, TieuDe_ElroRexPro)
            Exit Sub
        End If

        Path_PDF = Txt_Path.Text
        ' Cut the path back to its folder. For example, "C:\HD\a.pdf"
        ' becomes "C:\HD".
        Path_PDF = IO.Path.GetDirectoryName(Path_PDF)

        Dir = New System.IO.DirectoryInfo(Path_PDF)
        FileArr = Dir.GetFiles("*.PDF")

        OK = False
        Ky_ThanhCong = 0
        I1 = 0
        ' The three buttons stay disabled during the loop because DoEvents lets the form handle
        ' clicks, and a click could start another run.
        Lbl_TenFile.Visible = True
        Cmd_XemPDF.Enabled = False
        Cmd_KySo_HopDong.Enabled = False
        Cmd_Nhom.Enabled = False
        For Each FileDat In FileArr
            I1 = I1 + 1


            Lbl_TenFile.Text = "Đang ký : " & FileDat.Name
            Path_PDF = FileDat.FullName
            ' Lets the label's new file name paint before the signing call blocks the form.
            System.Windows.Forms.Application.DoEvents()
            OK = Sign_Pdf_LeTrai_Phai(FileDat.FullName, Trim(Trim(MST_CongTy)), False)
            If (OK = True) Then
                Ky_ThanhCong = Ky_ThanhCong + 1
            End If
        Next
        Cmd_XemPDF.Enabled = True
        Cmd_KySo_HopDong.Enabled = True
        Cmd_Nhom.Enabled = True
        Lbl_TenFile.Text = "Đã ký xong [" & Ky_ThanhCong & " of " & I1 & "]"
        MsgBox("Đã ký xong [" & Ky_ThanhCong & " of " & I1 & "]", MsgBoxStyle.Information, TieuDe_ElroRexPro)
    End Sub

    ''' <summary>
    ''' Signs only the file named in Txt_Path. A failed signature shows no message here.
    ''' </summary>
    Private Sub Cmd_KySo_HopDong_Click(sender As System.Object, e As System.EventArgs) Handles Cmd_KySo_HopDong.Click
        Dim OK As Boolean

        If Trim(Txt_Path.Text) = "" Then
            MsgBox("Bạn chưa chọn đường dẫn thư muc", MsgBoxStyle.Exclamation, TieuDe_ElroRexPro)
            Exit Sub
        End If

        OK = Sign_Pdf_LeTrai_Phai(Txt_Path.Text, Trim(Trim(MST_CongTy)), False)

        If (OK = True) Then
            MsgBox("Đã ký xong", MsgBoxStyle.Information, TieuDe_ElroRexPro)
        End If

    End Sub

    Private Sub Cmd_Nhom_Click(sender As System.Object, e As System.EventArgs) Handles Cmd_Nhom.Click
        Dim Tmp As String
        Dim Log_OpenForm As New OpenFileDialog

        Log_OpenForm.Filter = TieuDe_ElroRexPro & " (*.PDF) |*.PDF"

        ' Cancelling the dialog leaves the path and the button states unchanged.
        If Log_OpenForm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

            Tmp = Log_OpenForm.FileName

            Txt_Path.Text = Log_OpenForm.FileName
            Cmd_KySo_HopDong.Enabled = True
            Cmd_XemPDF.Enabled = True
        End If
    End Sub


End Class
