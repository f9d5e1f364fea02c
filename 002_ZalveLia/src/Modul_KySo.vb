' Picks a signing certificate from the current user's personal certificate store and uses it to
' sign PDF files with iTextSharp or XML files with SignedXml. Each signing routine looks up its
' certificate first, either through a selection dialog or by matching the tax code against subject
' names, and both lookups return Nothing when nothing usable is found. The PDF routines write the
' signed output to a Temp.PDF file beside the source. Only after signing succeeds do they replace
' the original with it and record Sign_OK in File_Config through Write_Str. PDF failures are shown
' in message boxes, XML failures are written to File_Config, and each signing function reports
' success as a Boolean.
Imports System.Security.Cryptography.X509Certificates
Imports System.Security.Cryptography.Xml
Imports System.Security.Cryptography
Imports System.Security
Imports System.IO
Imports System.Xml
Imports System.Drawing.Imaging
Imports iTextSharp
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports iTextSharp.text.pdf.security
Imports VB = Microsoft.VisualBasic
Module Modul_KySo

    ''' <summary>
    ''' Lets the user pick one currently valid certificate from a dialog and returns it, or Nothing
    ''' after a cancel, an expired pick or any error. Ma_so_Thue appears only in the messages and
    ''' does not filter the list. Success leaves through Exit Function, and every failure throws
    ''' into the Catch, which shows the error text and then jumps to a1.
    ''' </summary>
    Public Function GetCertificateFromStore_Select(ByVal Ma_so_Thue As String, ByVal Tbao As Boolean) As X509Certificate2
        Dim card_ok As Boolean = False
        Try
            ' OpenExistingOnly makes the open fail instead of creating the CurrentUser "My" store
            ' when it does not exist.
            Dim store As New X509Store(StoreName.My, StoreLocation.CurrentUser)
            store.Open(OpenFlags.OpenExistingOnly)
            Dim Certs As X509Certificate2Collection = store.Certificates
            ' FindByTimeValid with validOnly False keeps certificates whose validity window
            ' contains the current time, without building their chains.
            Dim fcollection As X509Certificate2Collection = Certs.Find(X509FindType.FindByTimeValid, Date.Now, False)
            store.Close()
            ' With SingleSelection the returned collection holds at most one item, and an empty
            ' one means the dialog was closed or cancelled.
            Dim scollection_selected As X509Certificate2Collection = X509Certificate2UI.SelectFromCollection(fcollection, "Danh sách chữ ký số", "Chọn chữ ký số để thực hiện ký", X509SelectionFlag.SingleSelection)
            If (scollection_selected.Count <= 0) Then
                Throw New Exception("CERT_CANCEL")
            End If
            Dim cert As X509Certificate2 = scollection_selected(0)
            ' The expiry string is formatted and parsed with the current culture, then compared
            ' with the present moment, so a certificate that expired after the store filter ran is
            ' rejected with CERT_EXPIRED.
            Dim Ngay_HH As DateTime = DateTime.Parse(cert.GetExpirationDateString())
            Dim Ngay_HT As DateTime = Date.Now
            If (DateTime.Compare(Ngay_HH, Ngay_HT) < 0) Then
                Throw New Exception("CERT_EXPIRED")
            Else
                GetCertificateFromStore_Select = cert
            End If

        Catch ex As Exception
            MsgBox("Lỗi USB chữ ký số : " & Ma_so_Thue & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "ElroRex Ký điện tử")
            GoTo a1
        End Try
        Exit Function
a1:
        ' card_ok is never set in this function, so this branch always runs on the error path: it
        ' shows a second notice when Tbao is True and returns Nothing.
        If (card_ok = False) Then
            If Tbao = True Then MsgBox("Không tìm thấy USB chữ ký số : " & Ma_so_Thue, MsgBoxStyle.Exclamation, "ElroRex Ký điện tử")
            GetCertificateFromStore_Select = Nothing
        Else
        End If
        Return GetCertificateFromStore_Select
    End Function

    ''' <summary>
    ''' Returns, without asking the user, the first time-valid certificate in the CurrentUser "My"
    ''' store whose subject name contains Ma_so_Thue and whose expiry is not yet past. When none
    ''' qualifies, or the store cannot be read, it returns Nothing. Tbao controls only the not-found
    ''' notice, while an exception message is always shown.
    ''' </summary>
    Public Function GetCertificateFromStore(ByVal Ma_so_Thue As String, ByVal Tbao As Boolean) As X509Certificate2
        '' Hàm rà soát lấy USB Ký số mà có Ma_so_Thue
        Dim card_ok As Boolean = False
        Try
            Dim store As New X509Store(StoreName.My, StoreLocation.CurrentUser)
            store.Open(OpenFlags.OpenExistingOnly)
            Dim Certs As X509Certificate2Collection = store.Certificates
            Dim Ngay_Hien_tai As Date = Date.Now
            Dim fcollection As X509Certificate2Collection = Certs.Find(X509FindType.FindByTimeValid, Ngay_Hien_tai, False)
            store.Close()
            ' FindBySubjectName looks for Ma_so_Thue as text within the subject name, and the loop
            ' takes the first qualifying match in collection order.
            fcollection = fcollection.Find(X509FindType.FindBySubjectName, Ma_so_Thue, False)
            If (fcollection.Count > 0) Then
                Dim k As Integer
                For k = 0 To fcollection.Count - 1
                    Dim cert As X509Certificate2 = fcollection(k)
                    Dim Ngay_HH As DateTime = DateTime.Parse(cert.GetExpirationDateString())
                    Dim Ngay_HT As DateTime = Date.Now
                    ' Compare gives zero or more when the expiry is at or after now. Setting
                    ' card_ok and exiting here skips the not-found branch.
                    If (DateTime.Compare(Ngay_HH, Ngay_HT) >= 0) Then
                        card_ok = True
                        GetCertificateFromStore = cert
                        Exit Function
                    End If
                Next
            End If
        Catch ex As Exception
            MsgBox("Lỗi USB chữ ký số : " & Ma_so_Thue & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "ElroRex Ký điện tử")
        End Try
        ' After an exception with Tbao True, two messages appear: the error text from the Catch,
        ' then this not-found notice.
        If (card_ok = False) Then
            If Tbao = True Then MsgBox("Không tìm thấy USB chữ ký số " & Ma_so_Thue, MsgBoxStyle.Exclamation, "ElroRex Ký điện tử")
            GetCertificateFromStore = Nothing
        Else
        End If
        Return GetCertificateFromStore
    End Function
    ''' <summary>
    ''' Signs File_PDF in place with one certification signature on the last page. The check-mark
    ''' stamp and visible signature box go at the bottom left when Left1 is True and at the bottom
    ''' right otherwise. Returns True only when signing, the file swap and the config write all
    ''' succeed.
    ''' </summary>
    Public Function Sign_Pdf_LeTrai_Phai(ByVal File_PDF As String, ByVal Masothue As String, ByVal Left1 As Boolean) As Boolean
        Dim rdr As PdfReader = Nothing
        Dim outStream As FileStream = Nothing
        '' Hàm ký PDF 
        Dim Result As Boolean = True
        ' Y is the bottom edge of both the stamp and the signature box, and X (70) is the side of
        ' the stamp template and the top edge of the box.
        Dim Y As Integer = 20 '' Toạa độ ảnh khóng đổi
        Dim X As Integer = Y + 50 '' Kích thước ảnh X=Y
        Dim KC_Bat_Dau As Integer = 0
        Try

            Dim TempPDF As String = File_PDF
            ' Keeps everything up to and including the last backslash, so "C:\Docs\a.pdf" gives
            ' "C:\Docs\Temp.PDF", while a bare file name gives "Temp.PDF" in the current
            ' directory. A leftover temp file is deleted so the new output starts empty.
            TempPDF = VB.Left(TempPDF, InStrRev(TempPDF, "\", Len(TempPDF)))
            TempPDF = TempPDF & "Temp.PDF"
            If Dir(TempPDF, FileAttribute.Normal) <> "" Then Kill(TempPDF)
            Dim card As X509Certificate2
            ' If the chosen lookup returns Nothing, reading card.RawData throws, and the outer
            ' Catch reports it and returns False.
            If Get_KySo_Auto = True Then
                card = Modul_KySo.GetCertificateFromStore_Select(Masothue, True)
            Else
                card = Modul_KySo.GetCertificateFromStore(Masothue, True)
            End If
            ' iTextSharp's signing call takes the chain as BouncyCastle certificates, so the .NET
            ' certificate is re-parsed from its raw bytes. The chain holds only the signer's own
            ' certificate.
            Dim certParser As Org.BouncyCastle.X509.X509CertificateParser
            certParser = New Org.BouncyCastle.X509.X509CertificateParser
            Dim cp(0) As Org.BouncyCastle.X509.X509Certificate
            cp(0) = certParser.ReadCertificate(card.RawData)
            Dim chain As Org.BouncyCastle.X509.X509Certificate() = cp
            ' Signs the SHA-256 digest with the certificate's own private key, so that key must be
            ' reachable when SignDetached runs.
            Dim pks As IExternalSignature = New X509Certificate2Signature(card, "SHA-256")
            rdr = New PdfReader(File_PDF)
            outStream = New FileStream(TempPDF, FileMode.Create)
            ' The final True opens the stamper in append mode, keeping the original bytes and
            ' adding the signature as a new revision.
            Dim stp As PdfStamper = PdfStamper.CreateSignature(rdr, outStream, "\"c, Nothing, True)
            Dim sap As PdfSignatureAppearance = stp.SignatureAppearance

            ' The Check_Sign resource is turned into PNG text by ImageToBase64 and passed through
            ' giaimaBase64. The result is loaded as the image used both as the signature graphic
            ' and inside the stamp template.
            Dim signatureImage As iTextSharp.text.Image = iTextSharp.text.Image.GetInstance(giaimaBase64(ImageToBase64(My.Resources.Check_Sign, ImageFormat.Png)))
            sap.SignatureGraphic = signatureImage
            sap.Render = PdfSignatureAppearance.SignatureRender.Description
            sap.SignatureGraphic.SetAbsolutePosition(10, 15)
            Dim n2 As PdfTemplate = PdfTemplate.CreateTemplate(stp.Writer, X, X)           ' Hố ký điện tử
            n2.AddImage(signatureImage) '' Cho ô vuông  trong suốt
            ' Sets the stamp's left edge: 55 points on the left side, or half the first page's
            ' width plus 25 on the right. On a 595-point page that is 322.5, which the Integer
            ' assignment rounds to even (322), giving a stamp from 322,20 to 382,55.
            If Left1 = True Then
                KC_Bat_Dau = 55 ' X muốn ký sang trái thì cho  Giá trị nvày
            Else
                KC_Bat_Dau = rdr.GetPageSize(1).Width / 2 + 25
            End If
            Dim rec As New Rectangle(KC_Bat_Dau, Y, KC_Bat_Dau + X - 10, X - 15)
            Dim Stamp As PdfAnnotation = PdfAnnotation.CreateStamp(stp.Writer, rec, Nothing, Guid.NewGuid.ToString)
            Stamp.SetAppearance(PdfName.N, n2)
            ' The stamp goes on the last page only, the same page that receives the visible
            ' signature.
            stp.AddAnnotation(Stamp, rdr.NumberOfPages)
            ' times.ttf must be in the application's startup folder. IDENTITY_H with embedding
            ' lets Vietnamese characters in the signer text render.
            Dim bf As BaseFont = BaseFont.CreateFont(Application.StartupPath.ToString & "\times.ttf", BaseFont.IDENTITY_H, True)
            Dim fCol As New BaseColor(255, 0, 0)
            Dim font As New iTextSharp.text.Font(bf, 8, 0, fCol)
            Dim Ten_Ky As String = card.Subject.ToString
            Try
                ' Takes the text after the first "CN=" up to the next comma as the signer's name.
                ' An exception here is swallowed, and Ten_Ky keeps its current value.
                Ten_Ky = VB.Mid(Ten_Ky, InStr(Ten_Ky, "CN=") + 3)
                If InStr(Ten_Ky, ",") > 0 Then Ten_Ky = VB.Left(Ten_Ky, InStr(Ten_Ky, ",") - 1)
            Catch ex As Exception
            End Try
            ' Keeps the first ten characters of the current time as the regional settings format
            ' it, so what appears depends on the culture's date format.
            Dim Ngay_Ky As String = VB.Left(VB.Now, 10)
            sap.Layer2Text = "Ký bởi   : " & Masothue & " - " & UCase(Ten_Ky) & vbCrLf & "Ký ngày : " & Ngay_Ky
            sap.Layer2Font = font
            sap.Layer4Text = ""
            sap.Reason = ""
            sap.Contact = Ten_Ky
            sap.Location = ""   '' Khóa lại không cho ghi vào sẽ lỗi          
            sap.Acro6Layers = True
            ' A certification signature that allows no changes, so any later edit or added
            ' signature invalidates it.
            sap.CertificationLevel = PdfSignatureAppearance.CERTIFIED_NO_CHANGES_ALLOWED
            Y = 20 '' Toạa độ ảnh
            X = Y + 50 '' Kích thước ảnh
            Dim hinh_vuong_ky As iTextSharp.text.Rectangle
            ' The box spans 60 to half the width minus 10 on the left, or half the width plus 30
            ' to the width minus 20 on the right, with y from 20 to 70. On a 595-point page the
            ' right box starts at 327.5, rounded to even as 328, and ends at 575.
            If Left1 = True Then
                KC_Bat_Dau = 60
                hinh_vuong_ky = New Rectangle(KC_Bat_Dau, Y, rdr.GetPageSize(1).Width / 2 - 10, X)
            Else
                KC_Bat_Dau = rdr.GetPageSize(1).Width / 2 + 30
                hinh_vuong_ky = New Rectangle(KC_Bat_Dau, Y, rdr.GetPageSize(1).Width - 20, X)
            End If
            hinh_vuong_ky.BackgroundColor = New BaseColor(255, 255, 255)
            hinh_vuong_ky.BorderColor = BaseColor.BLUE
            hinh_vuong_ky.GrayFill = 0
            hinh_vuong_ky.BorderWidth = 1
            ' Placement uses the first page's width, but the box is put on the last page.
            sap.SetVisibleSignature(hinh_vuong_ky, rdr.NumberOfPages, Nothing)
            Dim Layer1 As PdfTemplate = sap.GetLayer(1)
            Try
                ' An estimated size of zero lets iTextSharp choose the reserved space, and no CRL,
                ' OCSP or timestamp data is added. A failure here only sets Result to False, so
                ' the streams below still get closed.
                MakeSignature.SignDetached(sap, pks, chain, Nothing, Nothing, Nothing, 0, CryptoStandard.CMS)
            Catch ex As Exception
                Result = False
                MsgBox("Không ký số được.", MsgBoxStyle.Exclamation, TieuDe_ElroRexPro)
            End Try
            ' Both handles must be released before the swap, because the reader holds File_PDF and
            ' the stream holds the temp file.
            rdr.Close()
            outStream.Close()
            ' On a signing failure the original is untouched and the temp file stays until the
            ' next call deletes it.
            If Result = False Then Return Result
            File.Delete(File_PDF)
            File.Copy(TempPDF, File_PDF)
            File.Delete(TempPDF)
            Dim Section2 As String = "ELROREX_HOPDONG_DIENTU"
            Dim Key2 As String = "Sign_OK"
            Dim Gtri2 As String = "OK"
            ' The Sign_OK flag under ELROREX_HOPDONG_DIENTU is written only after the signed file
            ' has replaced the original.
            Write_Str(Section2, Key2, Gtri2, File_Config)
        Catch ex As Exception
            ' Closes whichever handles were opened before the failure so neither file stays
            ' locked.
            If rdr IsNot Nothing Then rdr.Close()
            If outStream IsNot Nothing Then outStream.Close()
            MsgBox(ex.ToString, MsgBoxStyle.Critical, TieuDe_ElroRexPro)
            Result = False
        End Try
        Return Result
    End Function
    ''' <summary>
    ''' Follows the same flow as Sign_Pdf_LeTrai_Phai, but it always finds the certificate by tax
    ''' code without a dialog and puts the check-mark stamp on every page. When Masothue is blank,
    ''' the tax code shown in the signature text is taken from the certificate subject.
    ''' </summary>
    Public Function Sign_Pdf_All_Page(ByVal File_PDF As String, ByVal Masothue As String, ByVal Left1 As Boolean) As Boolean
        Dim rdr As PdfReader = Nothing
        Dim outStream As FileStream = Nothing
        '' Hàm ký PDF 
        Dim Result As Boolean = True
        Dim Y As Integer = 20 '' Toạa độ ảnh khóng đổi
        Dim X As Integer = Y + 50 '' Kích thước ảnh X=Y
        Dim KC_Bat_Dau As Integer = 0
        Try

            Dim TempPDF As String = File_PDF
            TempPDF = VB.Left(TempPDF, InStrRev(TempPDF, "\", Len(TempPDF)))
            TempPDF = TempPDF & "Temp.PDF"
            If Dir(TempPDF, FileAttribute.Normal) <> "" Then Kill(TempPDF)
            Dim card As X509Certificate2
            card = GetCertificateFromStore(Masothue, True)
            Dim certParser As Org.BouncyCastle.X509.X509CertificateParser
            certParser = New Org.BouncyCastle.X509.X509CertificateParser
            Dim cp(0) As Org.BouncyCastle.X509.X509Certificate
            cp(0) = certParser.ReadCertificate(card.RawData)
            Dim chain As Org.BouncyCastle.X509.X509Certificate() = cp
            Dim pks As IExternalSignature = New X509Certificate2Signature(card, "SHA-256")
            rdr = New PdfReader(File_PDF)
            outStream = New FileStream(TempPDF, FileMode.Create)
            Dim stp As PdfStamper = PdfStamper.CreateSignature(rdr, outStream, "\"c, Nothing, True)
            Dim sap As PdfSignatureAppearance = stp.SignatureAppearance

            Dim signatureImage As iTextSharp.text.Image = iTextSharp.text.Image.GetInstance(giaimaBase64(ImageToBase64(My.Resources.Check_Sign, ImageFormat.Png)))
            sap.SignatureGraphic = signatureImage
            sap.Render = PdfSignatureAppearance.SignatureRender.Description
            sap.SignatureGraphic.SetAbsolutePosition(10, 15)
            Dim n2 As PdfTemplate = PdfTemplate.CreateTemplate(stp.Writer, X, X)           ' Hố ký điện tử
            n2.AddImage(signatureImage) '' Cho ô vuông  trong suốt
            If Left1 = True Then
                KC_Bat_Dau = 55 ' X muốn ký sang trái thì cho  Giá trị nvày
            Else
                KC_Bat_Dau = rdr.GetPageSize(1).Width / 2 + 25
            End If
            Dim rec As New Rectangle(KC_Bat_Dau, Y, KC_Bat_Dau + X - 10, X - 15)
            Dim Stamp As PdfAnnotation = PdfAnnotation.CreateStamp(stp.Writer, rec, Nothing, Guid.NewGuid.ToString)
            Stamp.SetAppearance(PdfName.N, n2)
            ' A separate stamp annotation object is added to each page.
            For ii As Integer = 1 To rdr.NumberOfPages
                If ii > 1 Then
                    ' Page 1 reuses the stamp built above. Later pages get fresh stamps with new
                    ' GUID names that share the appearance template n2.
                    Stamp = PdfAnnotation.CreateStamp(stp.Writer, rec, Nothing, Guid.NewGuid.ToString)
                    Stamp.SetAppearance(PdfName.N, n2)
                End If
                stp.AddAnnotation(Stamp, ii)
            Next
            Dim bf As BaseFont = BaseFont.CreateFont(Application.StartupPath.ToString & "\times.ttf", BaseFont.IDENTITY_H, True)
            Dim fCol As New BaseColor(255, 0, 0)
            Dim font As New iTextSharp.text.Font(bf, 8, 0, fCol)
            Dim Ten_Ky As String = card.Subject.ToString
            Try
                ' With a blank tax code, takes the text after "MST:" up to the next comma, and
                ' resets Ten_Ky to the full subject before the CN slicing below.
                If Trim(Masothue) = "" Then
                    Masothue = VB.Mid(Ten_Ky, InStr(Ten_Ky, "MST:") + 4)
                    If InStr(Masothue, ",") > 0 Then Masothue = VB.Left(Masothue, InStr(Masothue, ",") - 1)
                    Ten_Ky = card.Subject.ToString
                End If
                Ten_Ky = VB.Mid(Ten_Ky, InStr(Ten_Ky, "CN=") + 3)
                If InStr(Ten_Ky, ",") > 0 Then Ten_Ky = VB.Left(Ten_Ky, InStr(Ten_Ky, ",") - 1)
            Catch ex As Exception
            End Try
            Dim Ngay_Ky As String = VB.Left(VB.Now, 10)
            sap.Layer2Text = "Ký bởi   : " & Masothue & " - " & UCase(Ten_Ky) & vbCrLf & "Ký ngày : " & Ngay_Ky
            sap.Layer2Font = font
            sap.Layer4Text = ""
            sap.Reason = ""
            sap.Contact = Ten_Ky
            sap.Location = ""   '' Khóa lại không cho ghi vào sẽ lỗi          
            sap.Acro6Layers = True
            sap.CertificationLevel = PdfSignatureAppearance.CERTIFIED_NO_CHANGES_ALLOWED
            Y = 20 '' Toạa độ ảnh
            X = Y + 50 '' Kích thước ảnh
            Dim hinh_vuong_ky As iTextSharp.text.Rectangle
            If Left1 = True Then
                KC_Bat_Dau = 60
                hinh_vuong_ky = New Rectangle(KC_Bat_Dau, Y, rdr.GetPageSize(1).Width / 2 - 10, X)
            Else
                KC_Bat_Dau = rdr.GetPageSize(1).Width / 2 + 30
                hinh_vuong_ky = New Rectangle(KC_Bat_Dau, Y, rdr.GetPageSize(1).Width - 20, X)
            End If
            hinh_vuong_ky.BackgroundColor = New BaseColor(255, 255, 255)
            hinh_vuong_ky.BorderColor = BaseColor.BLUE
            hinh_vuong_ky.GrayFill = 0
            hinh_vuong_ky.BorderWidth = 1
            For ii As Integer = 1 To rdr.NumberOfPages
                sap.SetVisibleSignature(hinh_vuong_ky, ii, Nothing)
                Dim Layer1 As PdfTemplate = sap.GetLayer(ii)
            Next
            Try
                MakeSignature.SignDetached(sap, pks, chain, Nothing, Nothing, Nothing, 0, CryptoStandard.CMS)
            Catch ex As Exception
                Result = False
                MsgBox("Không ký số được.", MsgBoxStyle.Exclamation, TieuDe_ElroRexPro)
            End Try
            rdr.Close()
            outStream.Close()
            If Result = False Then Return Result
            File.Delete(File_PDF)
            File.Copy(TempPDF, File_PDF)
            File.Delete(TempPDF)
            Dim Section2 As String = "ELROREX_HOPDONG_DIENTU"
            Dim Key2 As String = "Sign_OK"
            Dim Gtri2 As String = "OK"
            Write_Str(Section2, Key2, Gtri2, File_Config)
        Catch ex As Exception
            If rdr IsNot Nothing Then rdr.Close()
            If outStream IsNot Nothing Then outStream.Close()
            MsgBox(ex.ToString, MsgBoxStyle.Critical, TieuDe_ElroRexPro)
            Result = False
        End Try
        Return Result
    End Function
    ''' <summary>
    ''' Signs File_XML in place with an enveloped XML-DSig signature over the element whose Id is
    ''' _NODE_TO_SIGN, using the certificate found for Masothue. Returns True only after the signed
    ''' document is saved. Errors show no message and are written as Sign_Error under HOADON_DIENTU
    ''' in File_Config.
    ''' </summary>
    Public Function Sign_XML(ByVal Masothue As String, ByVal File_XML As String) As Boolean
        Dim Result As Boolean = False
        Try
            Dim Rsa_Key As New RSACryptoServiceProvider()
            Dim myCert As X509Certificate2 = Nothing
            Dim Xml_Document As XmlDocument = Nothing
            Dim Xml_SignedXml As SignedXml = Nothing
            Dim Xml_Reference As Reference = Nothing
            Dim Src_C14N_Transf As XmlDsigC14NTransform = Nothing
            Dim Data_Env_Sig_Transf As XmlDsigEnvelopedSignatureTransform = Nothing
            Dim Xml_KeyInfo As KeyInfo = Nothing
            Dim Signature As XmlElement = Nothing
            Dim Ss As SecureString = Nothing
            ' If no certificate matches, myCert is Nothing and the next line throws; the outer
            ' Catch logs this and the function returns False.
            myCert = Modul_KySo.GetCertificateFromStore(Masothue, True)
            Dim SUBJECT As String = "Thông tin chữ ký số : " & vbCrLf & myCert.Subject
            SUBJECT = SUBJECT & vbCrLf & "Ngày hết hạn : " & myCert.GetExpirationDateString
            ' The private key is taken as an RSACryptoServiceProvider, so the certificate must
            ' carry an RSA key reachable through that class.
            Rsa_Key = myCert.PrivateKey
            '-- Create the XmlDocument. 
            Xml_Document = New XmlDocument()
            ' Whitespace is preserved because the digest covers the exact content, and
            ' reformatting on load would change it.
            Xml_Document.PreserveWhitespace = True
            Xml_Document.Load(File_XML)
            Xml_SignedXml = New SignedXml(Xml_Document)
            Xml_SignedXml.SigningKey = Rsa_Key

            ''-- Provide info to the resulting signed Xml document, 
            ''-- such as Reference, KeyInfo, and SignatureMethod 
            Xml_Reference = New Reference()
            ' The fragment URI makes SignedXml find the target by its Id attribute, so the file
            ' must contain an element with that Id.
            Xml_Reference.Uri = "#_NODE_TO_SIGN"

            '-- Include the c14n transform for the Reference. 
            Src_C14N_Transf = New XmlDsigC14NTransform()
            Xml_Reference.AddTransform(Src_C14N_Transf)

            '-- Include the enveloped transform for the Reference. 
            Data_Env_Sig_Transf = New XmlDsigEnvelopedSignatureTransform()
            ' The enveloped transform leaves the Signature element out of the digest when the
            ' signature ends up inside the referenced element.
            Xml_Reference.AddTransform(Data_Env_Sig_Transf)

            '-- Add the Reference to the SignedXml object. 
            Xml_SignedXml.AddReference(Xml_Reference)

            Xml_KeyInfo = New KeyInfo()
            ' KeyInfo carries the certificate plus two KeyName entries: the signer line with tax
            ' code, CN and time, and the subject with its expiry date.
            Xml_KeyInfo.AddClause(New KeyInfoX509Data(myCert))
            Dim Ten_Ky As String = myCert.Subject.ToString
            ' Accepts both the "CN=" and "CN =" forms, then cuts the name at the first comma.
            If InStr(Ten_Ky, "CN=") <> 0 Then Ten_Ky = VB.Mid(Ten_Ky, InStr(Ten_Ky, "CN=") + 3) Else If _
                InStr(Ten_Ky, "CN =") <> 0 Then Ten_Ky = VB.Mid(Ten_Ky, InStr(Ten_Ky, "CN =") + 4)
            If InStr(Ten_Ky, ",") <> 0 Then Ten_Ky = VB.Left(Ten_Ky, InStr(Ten_Ky, ",") - 1)
            Dim Ngay_Ky_Str As String = VB.Now
            Xml_KeyInfo.AddClause(New KeyInfoName("Ký bởi   : " & Masothue & " - " & UCase(Ten_Ky) & vbCrLf & "Ký ngày : " & Ngay_Ky_Str))
            Xml_KeyInfo.AddClause(New KeyInfoName(SUBJECT))
            Xml_SignedXml.KeyInfo = Xml_KeyInfo
            Try
                Xml_SignedXml.ComputeSignature()                               '-- Compute the signature
                Signature = Xml_SignedXml.GetXml()                             '-- Get the XmlElement object. 
                ' The signature is imported into this document, appended as the root element's
                ' last child, and the file is then overwritten.
                Xml_Document.DocumentElement.AppendChild(Xml_Document.ImportNode(Signature, True)) '-- Insert signature into the XML document.
                Xml_Document.Save(File_XML)
                Result = True
            Catch ex As Exception
                Dim Section4 As String = "HOADON_DIENTU"
                Dim Key4 As String = "Sign_Error"
                Dim Gtri4 As String = ex.ToString
                Write_Str(Section4, Key4, Gtri4, File_Config)
            End Try
        Catch ex As Exception
            Dim Section4 As String = "HOADON_DIENTU"
            Dim Key4 As String = "Sign_Error"
            Dim Gtri4 As String = ex.ToString
            Write_Str(Section4, Key4, Gtri4, File_Config)
        End Try
        Return Result
    End Function

End Module
