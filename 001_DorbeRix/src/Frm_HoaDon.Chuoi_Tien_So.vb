' Turns typed text into a whole-number display string for the invoice form; blank input comes back
' unchanged and unformattable text comes back empty.
Partial Public Class Frm_HoaDon
    Inherits DevExpress.XtraEditors.XtraForm
#Region "Hiệu ứng màn che Form"
    Sub Hien_NgatTrang()
        Is_Hien_NgatTrang = True
    End Sub


#End Region
    Private Function Chuoi_Tien_So(Chuoi As String) As String
        Dim I, Dem As Integer
        Dim LaCNT As Boolean
        Dem = 0
        LaCNT = False
        If Trim(Chuoi) <> "" Then
            Try
                Try
                    Dem = 0
                    Chuoi = Double.Parse(Chuoi)
                Catch ex As Exception
                    ' Commas are counted only when parsing fails; the final pass reads past the
                    ' end, where Mid returns an empty string.
                    For I = 0 To Len(Chuoi)
                        Try
                            If Mid(Chuoi, I + 1, 1) = "," Then Dem = Dem + 1
                        Catch ex2 As Exception
                        End Try
                    Next
                End Try
                ' Two or more commas become dots before FormatNumber rounds to zero decimals.
                If Dem > 1 Then
                    Chuoi = Replace(Chuoi, ",", ".")
                    LaCNT = True
                End If
                Chuoi = FormatNumber(Chuoi, 0)
            Catch ex3 As Exception
                ' Any parsing or formatting failure yields an empty string.
                Chuoi = ""
            End Try
        End If
        Return Chuoi
    End Function
    Private Function Tao_QR_Code_Google(Data As String, Size As Size) As Object
    End Function
End Class
