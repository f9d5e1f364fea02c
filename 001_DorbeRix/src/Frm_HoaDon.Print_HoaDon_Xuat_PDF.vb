' Picks one of the form's report views from three settings, then either sends it to the printer
' named by TenMayIn or writes it to a PDF file. Both methods test in the same order. The Pin codes
' 100, 200 and 300 come first and override Loai_PM. Loai_PM then picks a document family, and
' Loai_HoaDon picks a numbered layout within it. Any combination that matches no branch does
' nothing and raises no error. If the branch order changes in one method, it should change in the
' other too, so printed and exported documents stay the same.
Imports DevExpress.XtraPrinting
Imports QRCodeLib
Imports System.Data.OleDb
Partial Public Class Frm_HoaDon
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Pin is not a parameter here, so the value already set outside this method decides whether a
    ''' minutes report prints instead of an invoice.
    ''' </summary>
    Public Sub Print_HoaDon()

        If Pin = 100 Then  'BB Huỷ HD

            ' Only layout 2 gets the second cancellation view; any other Loai_HoaDon, such as 0 or
            ' 5, falls back to View_BB_Huy.
            If Loai_HoaDon = 2 Then
                View_BB_Huy2.Print(TenMayIn)
            Else
                View_BB_Huy.Print(TenMayIn)
            End If
        ElseIf Pin = 200 Then 'BB Điều chỉnh HD
            View_BB_DC.Print(TenMayIn)
        ElseIf Pin = 300 Then 'BB Sót số
            View_BB_SS.Print(TenMayIn)
        ElseIf Loai_PM = "NUOC" Or Loai_PM = "DIEN" Then   'Hóa đơn Nước
            If Loai_HoaDon <= 1 Then
                View_HoaDon_Nuoc_1.Print(TenMayIn)
            ElseIf Loai_HoaDon = 2 Then
                View_HoaDon_Nuoc_2.Print(TenMayIn)
            End If
        ElseIf Loai_PM = "TNCN" Then 'TNCN
            View_ChungTu_TNCN.Print(TenMayIn)
        ElseIf Loai_PM = "TNCN70" Then 'TNCN
            ' Only Loai_HoaDon of 1 or less has a view in this family; a value of 2 prints
            ' nothing.
            If Loai_HoaDon <= 1 Then
                View_ChungTu_TNCN701.Print(TenMayIn)
            End If
        ElseIf Loai_PM = "TOKHAI_HD" Then
            View_ToKhai.Print(TenMayIn)
        ElseIf Loai_PM = "TOKHAI_TNCN" Then
            View_ToKhai_CTDT.Print(TenMayIn)
        Else
            ' Values of 1 or less, including 0 and negatives, all use layout 1, while values above
            ' 11 print nothing.
            If Loai_HoaDon <= 1 Then
                View_HoaDon_1.Print(TenMayIn)
            ElseIf Loai_HoaDon = 2 Then
                View_HoaDon_2.Print(TenMayIn)
            ElseIf Loai_HoaDon = 3 Then
                View_HoaDon_3.Print(TenMayIn)
            ElseIf Loai_HoaDon = 4 Then
                View_HoaDon_4.Print(TenMayIn)
            ElseIf Loai_HoaDon = 5 Then
                View_HoaDon_5.Print(TenMayIn)
            ElseIf Loai_HoaDon = 6 Then
                View_HoaDon_6.Print(TenMayIn)
            ElseIf Loai_HoaDon = 7 Then
                View_HoaDon_7.Print(TenMayIn)
            ElseIf Loai_HoaDon = 8 Then
                View_HoaDon_8.Print(TenMayIn)
            ElseIf Loai_HoaDon = 9 Then
                View_HoaDon_9.Print(TenMayIn)
            ElseIf Loai_HoaDon = 10 Then
                View_HoaDon_10.Print(TenMayIn)
            ElseIf Loai_HoaDon = 11 Then
                View_HoaDon_11.Print(TenMayIn)
            End If
        End If

    End Sub

    ''' <summary>
    ''' This Pin parameter hides the Pin that Print_HoaDon reads, so here the caller picks the
    ''' minutes branches rather than the stored value. Ten_File is passed unchanged to each export
    ''' call.
    ''' </summary>
    Public Sub Xuat_PDF(ByVal Ten_File As String, ByVal Pin As Integer)

        If Pin = 100 Then  'BB Huỷ HD
            If Loai_HoaDon = 2 Then
                View_BB_Huy2.ExportToPdf(Ten_File)
            Else
                View_BB_Huy.ExportToPdf(Ten_File)
            End If
        ElseIf Pin = 200 Then 'BB Điều chỉnh HD
            View_BB_DC.ExportToPdf(Ten_File)
        ElseIf Pin = 300 Then 'BB Sót số
            View_BB_SS.ExportToPdf(Ten_File)
        ElseIf Loai_PM = "NUOC" Or Loai_PM = "DIEN" Then   'Hóa đơn Nước
            If Loai_HoaDon <= 1 Then
                View_HoaDon_Nuoc_1.ExportToPdf(Ten_File)
            ElseIf Loai_HoaDon = 2 Then
                View_HoaDon_Nuoc_2.ExportToPdf(Ten_File)
            End If
        ElseIf Loai_PM = "TNCN" Then 'TNCN
            View_ChungTu_TNCN.ExportToPdf(Ten_File)
        ElseIf Loai_PM = "TNCN70" Then 'TNCN
            If Loai_HoaDon <= 1 Then
                View_ChungTu_TNCN701.ExportToPdf(Ten_File)
            End If
        ElseIf Loai_PM = "TOKHAI_HD" Then
            View_ToKhai.ExportToPdf(Ten_File)
        ElseIf Loai_PM = "TOKHAI_TNCN" Then
            View_ToKhai_CTDT.ExportToPdf(Ten_File)
        Else
            ' Only this branch catches exceptions. A failed export of a general invoice is reported
            ' with a message, while the other branches pass the error to the caller.
            Try
                If Loai_HoaDon <= 1 Then
                    View_HoaDon_1.ExportToPdf(Ten_File)
                ElseIf Loai_HoaDon = 2 Then
                    View_HoaDon_2.ExportToPdf(Ten_File)
                ElseIf Loai_HoaDon = 3 Then
                    View_HoaDon_3.ExportToPdf(Ten_File)
                ElseIf Loai_HoaDon = 4 Then
                    View_HoaDon_4.ExportToPdf(Ten_File)
                ElseIf Loai_HoaDon = 5 Then
                    View_HoaDon_5.ExportToPdf(Ten_File)
                ElseIf Loai_HoaDon = 6 Then
                    View_HoaDon_6.ExportToPdf(Ten_File)
                ElseIf Loai_HoaDon = 7 Then
                    View_HoaDon_7.ExportToPdf(Ten_File)
                ElseIf Loai_HoaDon = 8 Then
                    View_HoaDon_8.ExportToPdf(Ten_File)
                ElseIf Loai_HoaDon = 9 Then
                    View_HoaDon_9.ExportToPdf(Ten_File)
                ElseIf Loai_HoaDon = 10 Then
                    View_HoaDon_10.ExportToPdf(Ten_File)
                ElseIf Loai_HoaDon = 11 Then
                    View_HoaDon_11.ExportToPdf(Ten_File)
                End If
            Catch ex As Exception
                MsgBox("Không xuất được file PDF: " & ex.Message, MsgBoxStyle.Information, TieuDe_ElroRexPro)
            End Try
        End If

    End Sub

End Class
