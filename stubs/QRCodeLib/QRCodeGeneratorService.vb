' Stand-in for QRCodeLib, the VietQR generator that Frm_HoaDon.Create_Img_QRCode.vb calls, which can't be had.
' GenerateQR builds the VietQR payment payload (EMVCo fields: NAPAS account transfer to the bank's BIN, given as the
' bank code, and the account; currency VND, amount, purpose, CRC-16) and draws it with QRCoder, the logo in the
' middle; the picture comes back as a base64 PNG.
Imports System.Drawing
Imports System.Globalization
Imports System.IO
Imports QRCoder

Namespace Models

    Public Class QRCodeResult
        Public Property Success As Boolean
        Public Property QrImageBase64 As String
    End Class

End Namespace

Namespace Services

    Public Class QRCodeGeneratorService

        ' PixelsPerModule: size of one QR module in pixels (0 = 10).
        Public Function GenerateQR(ByVal BankName As String, ByVal BankCode As String, ByVal AccountNumber As String, ByVal Amount As String, ByVal Purpose As String, ByVal LogoBase64 As String, ByVal PixelsPerModule As Integer) As Models.QRCodeResult
            Dim Result As New Models.QRCodeResult
            Try
                Dim Tien As Decimal = 0
                Decimal.TryParse(Trim(Amount), Tien)
                Dim Payload = Field("00", "01") & Field("01", If(Tien > 0, "12", "11")) &
                    Field("38", Field("00", "A000000727") & Field("01", Field("00", Trim(BankCode)) & Field("01", Trim(AccountNumber))) & Field("02", "QRIBFTTA")) &
                    Field("53", "704") & If(Tien > 0, Field("54", Math.Round(Tien).ToString("0", CultureInfo.InvariantCulture)), "") &
                    Field("58", "VN") & If(Trim(Purpose) <> "", Field("62", Field("08", Trim(Purpose))), "") & "6304"
                Payload &= Crc16(Payload).ToString("X4")
                Dim Logo As Bitmap = Nothing
                If LogoBase64 <> "" Then Logo = New Bitmap(New MemoryStream(Convert.FromBase64String(LogoBase64)))
                Using Data = New QRCodeGenerator().CreateQrCode(Payload, QRCodeGenerator.ECCLevel.H),
                      Img = New QRCode(Data).GetGraphic(If(PixelsPerModule > 0, PixelsPerModule, 10), Color.Black, Color.White, Logo, 20),
                      Png As New MemoryStream()
                    Img.Save(Png, Imaging.ImageFormat.Png)
                    Result.QrImageBase64 = Convert.ToBase64String(Png.ToArray())
                End Using
                Result.Success = True
            Catch ex As Exception
                Result.Success = False
            End Try
            Return Result
        End Function

        ' One EMVCo field: ID, two-digit length, value.
        Private Shared Function Field(ByVal Id As String, ByVal Value As String) As String
            Return Id & Value.Length.ToString("00") & Value
        End Function

        ' CRC-16/CCITT-FALSE (polynomial 1021, start FFFF) of the payload up to and with "6304".
        Private Shared Function Crc16(ByVal Text As String) As Integer
            Dim Crc = &HFFFF
            For Each B In System.Text.Encoding.UTF8.GetBytes(Text)
                Crc = Crc Xor (CInt(B) << 8)
                For i = 1 To 8
                    Crc = If((Crc And &H8000) <> 0, ((Crc << 1) Xor &H1021), Crc << 1) And &HFFFF
                Next
            Next
            Return Crc
        End Function

    End Class

End Namespace
