Imports System.Drawing.Printing

Public Class Frm_Print
    Private Ten_MayIn As String = ""
    Private Sub Frm_Print_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each Name As String In PrinterSettings.InstalledPrinters
            Cb_Print.Items.Add(Name)
        Next
        'set may in do fault la may in hien tai
        Dim pd As New PrintDocument()        'Khai bao doi tuong pd thuoc lop PrintDocument
        ' Lay ten may in mac dinh dang su dung cua Windows 
        Ten_MayIn = pd.DefaultPageSettings.PrinterSettings.PrinterName
        ' Preselection only takes effect when the default printer's name is one of the listed
        ' installed printers.
        Cb_Print.SelectedItem = Ten_MayIn


    End Sub

    Private Sub Cmd_In_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_In.Click
        Dim Traloi As DialogResult
        Traloi = MessageBox.Show("Bạn có chắc chắn In không?", "Hóa đơn điện tử", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        ' Answering No keeps the dialog open and leaves ThaydoiDL unchanged.
        If Traloi = DialogResult.No Then Exit Sub
        TenMayIn = Cb_Print.Text
        Chon_MayIn(Cb_Print.Text)
        ThaydoiDL = True
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Esc also lands here, since this button is the form's CancelButton.
    ''' </summary>
    Private Sub Cmd_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_Exit.Click
        ThaydoiDL = False
        Me.Dispose()
    End Sub


    
End Class
