''' <summary>
''' Fills this form's fields, when ThamSo is called, from the row focused in Frm_Hopdong's grid, so
''' that grid must already have a focused row; each field shows a cell of that row, and the close
''' button just closes the form.
''' </summary>
Public Class Frm_Add_Hopdong
    ''' <summary>
    ''' Hiện thông tin hợp đồng đang chọn trên lưới của Frm_Hopdong (chỉ xem).
    ''' </summary>
    Public Sub ThamSo()
        Dim Grid = Frm_Hopdong.GridView1
        Dim Dong As Integer = Grid.FocusedRowHandle
        Dim Tien As String = Grid.GetRowCellValue(Dong, "TONG_TIEN") & ""
        ' Concatenating "" turns an empty cell into an empty string; a numeric total such as
        ' 1234567 is shown as 1,234,567 (separator from the current culture), and anything else is
        ' shown as it stands.
        If IsNumeric(Tien) Then Tien = Format(CDbl(Tien), "#,##0")
        Txt_SoHD.Text = Grid.GetRowCellValue(Dong, "SO_HD") & ""
        Txt_NgayKy.Text = Grid.GetRowCellValue(Dong, "NGAY_HD") & ""
        Txt_NgayHH.Text = Grid.GetRowCellValue(Dong, "NGAY_HH") & ""
        Txt_MST_Ban.Text = Grid.GetRowCellValue(Dong, "MST_TAO_HD") & ""
        Txt_Ten_Ban.Text = Grid.GetRowCellValue(Dong, "DN_TAO_HD") & ""
        Txt_NoiDung.Text = Grid.GetRowCellValue(Dong, "NOI_DUNG") & ""
        Txt_TongTien.Text = Tien
        ' The box is ticked only when DA_KY is exactly "OK"; an empty cell or any other text
        ' leaves it unticked.
        Chk_DaKy.Checked = (Grid.GetRowCellValue(Dong, "DA_KY") & "" = "OK")
        Txt_GhiChu.Text = Grid.GetRowCellValue(Dong, "GHI_CHU") & ""
        Txt_Data.Text = Ten_Database_HopDongDientu
    End Sub

    Private Sub Cmd_Thoat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_Thoat.Click
        Me.Close()
    End Sub
End Class
