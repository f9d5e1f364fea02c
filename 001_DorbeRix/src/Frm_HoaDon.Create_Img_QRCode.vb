' Builds payment QR codes and shows them on invoice report views. The same code also shows a
' Base64 digital-signature certificate, unescapes the five predefined XML entities, and picks a
' tax-reduction resolution name from an invoice date. Create_Img_QRCode reads the form's bank
' fields, buyer tax code and invoice number, and asks QRCodeGeneratorService for a Base64 PNG. It
' writes that PNG beside the invoice XML as a 128x128 image, then loads it, or a per-seller
' fallback file, into the picture box of the view chosen by LoaiHD. TenNghiQuyet_GiamThue_HKD
' returns nothing; its result is seen only through the shared field Ten_GiamThue20.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout.Utils
Imports DevExpress.Utils
Imports DevExpress.XtraLayout
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports System.Xml
Imports System.IO
Imports System.Security.Cryptography.Pkcs
Imports System.Security.Cryptography
Imports System.Security.Cryptography.X509Certificates
Imports DevExpress.XtraRichEdit.Model
Imports System.Xml.XPath.Extensions
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports QRCodeLib
Imports QRCodeLib.Models
Imports QRCodeLib.Services
Imports System.Drawing.Printing
Imports DevExpress.Utils.VisualEffects
Imports DevExpress.XtraPrinting
Imports iTextSharp.text.pdf
Imports iTextSharp.text
Imports DevExpress.XtraPrinting.Preview
Imports System.Drawing.Imaging
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.Skins

Partial Public Class Frm_HoaDon
    Inherits DevExpress.XtraEditors.XtraForm



    ''' <summary>
    ''' Decodes the Base64 text with giaimaBase64, wraps the bytes as an X509Certificate2 and shows
    ''' the standard Windows certificate dialog, owned by this form.
    ''' </summary>
    Sub Hien_ChuKySo(ByVal Chuoi1 As String)
        Dim EmplCert_sign As New X509Certificate2(giaimaBase64(Chuoi1))
        X509Certificate2UI.DisplayCertificate(EmplCert_sign, Me.Handle)
        ' DisplayCertificate is modal, so Reset releases the certificate's resources only after
        ' the user closes the dialog.
        EmplCert_sign.Reset()
    End Sub

    ''' <summary>
    ''' Undoes the five predefined XML entities; blank or whitespace-only input returns an empty
    ''' string.
    ''' </summary>
    Private Function Convert_XMLData_Text(ByVal objResult As String) As String
        If Trim(objResult) = "" Then
            Convert_XMLData_Text = ""
        Else
            Dim Chuoi_Temp As String
            Chuoi_Temp = objResult.ToString()
            Chuoi_Temp = Chuoi_Temp.Replace("&gt;", ">")
            Chuoi_Temp = Chuoi_Temp.Replace("&lt;", "<")
            Chuoi_Temp = Chuoi_Temp.Replace("&apos;", "'")
            Chuoi_Temp = Chuoi_Temp.Replace("&quot;", """")
            ' &amp; is replaced last so that text escaped twice is undone only once: "&amp;lt;"
            ' becomes "&lt;", whereas replacing &amp; first would turn it into "<".
            Chuoi_Temp = Chuoi_Temp.Replace("&amp;", "&")
            Convert_XMLData_Text = Chuoi_Temp
        End If
    End Function
    ''' <summary>
    ''' Sets Ten_GiamThue20 to the resolution name whose date window contains the invoice date, but
    ''' only for template "2" or templates starting "02GTTT". Other templates, and dates outside
    ''' every window, leave the field as it was.
    ''' </summary>
    Private Sub TenNghiQuyet_GiamThue_HKD(ByVal Ngay_HoaDon1 As String)
        If Mau_Full_HD = "2" Or Strings.Left(Mau_Full_HD, 6) = "02GTTT" Then
            Dim Songay1, Songay2, Ngay_Sau6, Ngay_Sau1, Ngay_Truoc2, Ngay_Sau2, Ngay_Truoc3, Ngay_Sau3, Ngay_Truoc4, Ngay_Sau4, Ngay_Truoc5, Ngay_Sau5 As Integer
            'Ngày 01/02/2022
            Ngay_HoaDon1 = Strings.Left(Trim(Ngay_HoaDon1), 10)
            ' The date has been cut to its first 10 characters, which drops any time part.
            ' DateDiff("D", a, b) counts days from a to b, so each "before" value is ≤ 0 when the
            ' invoice is on or after the window start, and each "after" value is ≤ 0 when it is on
            ' or before the window end. The literals are written day first, so the current culture
            ' must read dates that way.
            Songay1 = DateDiff("D", Ngay_HoaDon1, "01/02/2022")
            Ngay_Sau1 = DateDiff("D", "31/12/2022", Ngay_HoaDon1)

            'Ngày 01/07/2023
            Ngay_Truoc2 = DateDiff("D", Ngay_HoaDon1, "01/07/2023")
            Ngay_Sau2 = DateDiff("D", "31/12/2023", Ngay_HoaDon1)

            'Ngày 01/01/2024
            Ngay_Truoc3 = DateDiff("D", Ngay_HoaDon1, "01/01/2024")
            Ngay_Sau3 = DateDiff("D", "30/06/2024", Ngay_HoaDon1)

            'Ngày 01/07/2024
            Ngay_Truoc4 = DateDiff("D", Ngay_HoaDon1, "01/07/2024")
            Ngay_Sau4 = DateDiff("D", "31/12/2024", Ngay_HoaDon1)

            'Ngày 01/01/2025
            Ngay_Truoc5 = DateDiff("D", Ngay_HoaDon1, "01/01/2025")
            Ngay_Sau5 = DateDiff("D", "30/06/2025", Ngay_HoaDon1)

            'Ngày 01/07/2025
            Songay2 = DateDiff("D", Ngay_HoaDon1, "01/07/2025")
            Ngay_Sau6 = DateDiff("D", "31/12/2026", Ngay_HoaDon1)

            ' Windows are tested in order, and a later match overwrites an earlier one; the ranges
            ' do not overlap, so at most one name applies. Example: 15/03/2024 gives Ngay_Truoc3 =
            ' -74 and Ngay_Sau3 = -107, both ≤ 0, so the result is "110/2023/QH15".
            If Songay1 <= 0 And Ngay_Sau1 <= 0 Then
                Ten_GiamThue20 = "43/2022/QH15"
            End If

            If Ngay_Truoc2 <= 0 And Ngay_Sau2 <= 0 Then
                Ten_GiamThue20 = "101/2023/QH15"
            End If

            If Ngay_Truoc3 <= 0 And Ngay_Sau3 <= 0 Then
                Ten_GiamThue20 = "110/2023/QH15"
            End If

            If Ngay_Truoc4 <= 0 And Ngay_Sau4 <= 0 Then
                Ten_GiamThue20 = "142/2024/QH15"
            End If
            If Ngay_Truoc4 <= 0 And Ngay_Sau4 <= 0 Then
                Ten_GiamThue20 = "142/2024/QH15"
            End If
            If Ngay_Truoc5 <= 0 And Ngay_Sau5 <= 0 Then
                Ten_GiamThue20 = "174/2024/QH15"
            End If
            ' The last window runs from 01/07/2025 to 31/12/2026.
            If Songay2 <= 0 And Ngay_Sau6 <= 0 Then
                Ten_GiamThue20 = "204/2025/QH15"
            End If

        End If
    End Sub
     '=================================ĐOẠN VIẾT TẠO MÃ QR-CODE VÀ LOGO ELROREX =============================================
  Private Sub Create_Img_QRCode(ByVal LoaiHD As String, ByVal Amount As String, ByVal File_XML As String)
        '--TẠO MÃ QR_COD(DÙNG THƯ VIỆN QR-CODE)

        '--1. Kiểm tra số tài khoản ngân hàng và tên tài khoản ngân hàng có để tạo hay chưa???
        If BankName = "" Then
            Return
        End If
        ' Together with the BankName check above, any empty bank name, bank code, account number
        ' or account name ends the method before a QR file is made or any view is changed.
        If BankCode = "" Then
            Return
        End If
        If AccountNumber = "" Then
            Return
        End If
        If AccountName = "" Then
            Return
        End If

        '------------------------------------------------------------------------------------

        Dim Purpose = "" '--Nội dung thanh toán
        Dim CheckFile_QR As Boolean '--check file QRcode
        Dim File_Root, File_QRCode, File_Show As String
        Dim File_Img_Logo As System.Drawing.Image
        Dim LogoBase64 As String
        ' Blank, "\" or "/" counts as zero. Double.Parse then checks the text, and its result is
        ' stored back into the String Amount, so "150000" stays "150000". Non-numeric text throws
        ' here, outside any Try.
        If Trim(Amount) = "" Or Trim(Amount) = "\" Or Trim(Amount) = "/" Then Amount = "0"
        Amount = Double.Parse(Trim(Amount))

        '--Xử lý lấy MST khách hàng để tạo nội dung QR_Code
        If Trim(MST_Mua) <> "" Then
            ' The payment text is built only when the buyer tax code is set; otherwise Purpose
            ' stays empty. Val drops leading zeros and stops at the first non-digit, so So_HD
            ' "0000123" appears as 123.
            Purpose = Trim(MST_Mua) & " Thanh toan HD " & Mau_Full_HD & KyHieu_Full_HD & " " & Val(So_HD)
        End If

        '--2 Kiểm tra nếu đã tồn tại file, thì mới tạo
        CheckFile_QR = False
        ' This per-seller fallback image under the application folder is shown when the
        ' per-invoice image is missing; this method never writes it.
        File_Root = My.Application.Info.DirectoryPath & "\Rep_Form\SO_BAOCAO_DIENTU\" & MST_Ban & "\MaQR_Code.PNG"
        ' File_XML here is the parameter, which hides the field of the same name. The extension is
        ' matched without regard to case, so C:\hd\a1.xml becomes C:\hd\a1_QRCode.PNG.
        File_QRCode = Replace(File_XML, ".XML", "_QRCode.PNG", , , CompareMethod.Text)
        File_QRCode = Replace(File_QRCode, ".ACP", "_QRCode.PNG", , , CompareMethod.Text)
        Create_Dir(File_Root)
        ' A new image is made when the fallback file is absent, when the per-invoice file is
        ' absent, or when the invoice number evaluates to 0.
        If Dir(File_Root) = "" Then
            CheckFile_QR = True
        End If
        If Dir(File_QRCode) = "" Or Val(So_HD) = 0 Then
            CheckFile_QR = True
        End If

        '------------------------------------------------------------------------
        '----Đã có mẫu QRCode ở ngoài----------------------------
        '----Chuyển zô file XML thành hóa đơn in/Hiển thị---------
        '---------------------------------------------------------
        File_Show = File_QRCode
        If CheckFile_QR = True Then
            Try
                ' With no invoice number yet, an existing per-invoice image is deleted so that it
                ' is rebuilt from the current data.
                If Dir(File_QRCode) <> "" And Val(So_HD) = 0 Then
                    Kill(File_QRCode)
                End If
                LogoBase64 = ""
                ' When LogoPath does not name an existing file, the embedded ElroRex_48 resource
                ' is used instead.
                If Dir(LogoPath) <> "" Then
                    File_Img_Logo = System.Drawing.Image.FromFile(LogoPath)
                    LogoBase64 = Module1.ImageToBase64(File_Img_Logo, "PNG")
                    ' The logo loaded from a file is disposed after encoding, which releases that
                    ' file; the resource image is not disposed.
                    File_Img_Logo.Dispose()
                Else
                    File_Img_Logo = My.Resources.ElroRex_48
                    LogoBase64 = Module1.ImageToBase64(File_Img_Logo, "PNG")
                End If

                Dim qrService = New QRCodeGeneratorService()
                ' On success the Base64 result is decoded and written over File_QRCode. On failure
                ' nothing is written, so the read below throws when no earlier file exists, and
                ' the Catch ends generation.
                Dim result = qrService.GenerateQR(BankName, BankCode, AccountNumber, Amount, Purpose, LogoBase64, 0)
                If result.Success Then
                    Dim bytes = Convert.FromBase64String(result.QrImageBase64)
                    File.WriteAllBytes(File_QRCode, bytes)
                Else
                End If
                ' The stream is copied into an independent Bitmap and then closed, so the file is
                ' not held open; this lets the resized image be saved over the same path below.
                Using imgFile As New FileStream(File_QRCode, FileMode.Open, FileAccess.Read)
                    Using imgTmp As System.Drawing.Image = System.Drawing.Image.FromStream(imgFile)
                        File_Img_Logo = New Bitmap(imgTmp)
                    End Using
                End Using

                ' The image is scaled to a fixed 128x128 square with high-quality bicubic
                ' settings, whatever its original size.
                Dim targetSize = 128
                Dim newWidth As Integer = targetSize
                Dim newHeight As Integer = targetSize
                Using resizedImg As New Bitmap(newWidth, newHeight)
                    Using g As Graphics = Graphics.FromImage(resizedImg)
                        g.InterpolationMode = InterpolationMode.HighQualityBicubic
                        g.SmoothingMode = SmoothingMode.AntiAlias
                        g.PixelOffsetMode = PixelOffsetMode.HighQuality
                        g.CompositingQuality = CompositingQuality.HighQuality

                        g.DrawImage(File_Img_Logo, 0, 0, newWidth, newHeight)
                    End Using


                    resizedImg.Save(File_QRCode, System.Drawing.Imaging.ImageFormat.Png)
                End Using

            Catch ex As Exception
                ' Any failure while generating is swallowed, and the display step below still runs
                ' with whatever file exists.
                CheckFile_QR = False
            End Try
        End If


        '----------------------------------------
        Try
            ' File_Show starts as the per-invoice image. When that file is absent, the Else branch
            ' switches to the per-seller fallback and jumps back to GT2 to reuse the same loading
            ' code.
            If Dir(File_Show) <> "" Then
GT2:
                '---Chèn File_QR vào---------------------
                Using imgFile As New FileStream(File_Show, FileMode.Open, FileAccess.Read)
                    Using imgTmp As System.Drawing.Image = System.Drawing.Image.FromStream(imgFile)
                        File_Img_Logo = New Bitmap(imgTmp)
                    End Using
                End Using

                ' Each view gets its own Bitmap copy. Views 1 to 6 and 8 to 11 also hide
                ' XrBarCode1, while the N1 and N2 views only show the picture, and any other
                ' LoaiHD changes nothing.
                If LoaiHD = "1" Then
                    View_HoaDon_1.Pic_QRCode.Image = New Bitmap(File_Img_Logo)
                    View_HoaDon_1.Pic_QRCode.Visible = True
                    View_HoaDon_1.XrBarCode1.Visible = False
                ElseIf LoaiHD = "2" Then
                    View_HoaDon_2.Pic_QRCode.Image = New Bitmap(File_Img_Logo)
                    View_HoaDon_2.Pic_QRCode.Visible = True
                    View_HoaDon_2.XrBarCode1.Visible = False
                ElseIf LoaiHD = "3" Then
                    View_HoaDon_3.Pic_QRCode.Image = New Bitmap(File_Img_Logo)
                    View_HoaDon_3.Pic_QRCode.Visible = True
                    View_HoaDon_3.XrBarCode1.Visible = False
                ElseIf LoaiHD = "4" Then
                    View_HoaDon_4.Pic_QRCode.Image = New Bitmap(File_Img_Logo)
                    View_HoaDon_4.Pic_QRCode.Visible = True
                    View_HoaDon_4.XrBarCode1.Visible = False
                ElseIf LoaiHD = "5" Then
                    View_HoaDon_5.Pic_QRCode.Image = New Bitmap(File_Img_Logo)
                    View_HoaDon_5.Pic_QRCode.Visible = True
                    View_HoaDon_5.XrBarCode1.Visible = False
                ElseIf LoaiHD = "6" Then
                    View_HoaDon_6.Pic_QRCode.Image = New Bitmap(File_Img_Logo)
                    View_HoaDon_6.Pic_QRCode.Visible = True
                    View_HoaDon_6.XrBarCode1.Visible = False
                ElseIf LoaiHD = "8" Then
                    View_HoaDon_8.Pic_QRCode.Image = New Bitmap(File_Img_Logo)
                    View_HoaDon_8.Pic_QRCode.Visible = True
                    View_HoaDon_8.XrBarCode1.Visible = False
                ElseIf LoaiHD = "9" Then
                    View_HoaDon_9.Pic_QRCode.Image = New Bitmap(File_Img_Logo)
                    View_HoaDon_9.Pic_QRCode.Visible = True
                    View_HoaDon_9.XrBarCode1.Visible = False
                ElseIf LoaiHD = "10" Then
                    View_HoaDon_10.Pic_QRCode.Image = New Bitmap(File_Img_Logo)
                    View_HoaDon_10.Pic_QRCode.Visible = True
                    View_HoaDon_10.XrBarCode1.Visible = False
                ElseIf LoaiHD = "11" Then
                    View_HoaDon_11.Pic_QRCode.Image = New Bitmap(File_Img_Logo)
                    View_HoaDon_11.Pic_QRCode.Visible = True
                    View_HoaDon_11.XrBarCode1.Visible = False
                ElseIf LoaiHD = "N1" Then
                    View_HoaDon_Nuoc_1.Pic_QRCode.Image = New Bitmap(File_Img_Logo)
                    View_HoaDon_Nuoc_1.Pic_QRCode.Visible = True
                ElseIf LoaiHD = "N2" Then
                    View_HoaDon_Nuoc_2.Pic_QRCode.Image = New Bitmap(File_Img_Logo)
                    View_HoaDon_Nuoc_2.Pic_QRCode.Visible = True
                End If
            Else
GT1:
                File_Show = File_Root
                If Dir(File_Show) <> "" Then
                    ' If neither file exists, nothing is shown, and the empty Catch ignores any
                    ' error while loading.
                    GoTo GT2
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    '==============================================================================================================================================================================
End Class
