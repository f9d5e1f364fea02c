' Signs PDF and XML files with a certificate taken from the current user's personal certificate
' store. GetCertificateFromStore picks that certificate by matching the given tax-code string
' against the subject name, and both signing functions call it first. Sign_Pdf_LeTrai_Phai writes
' a signed copy to a temporary file and then swaps it over the original. Sign_XML signs the file
' in place and records any failure under the "Sign_Error" key of the config file through
' Module1.Write_Str. Both return False rather than throwing when signing fails.
Imports System.Security.Cryptography
Imports System.Security.Cryptography.Xml
Imports system.Xml
Imports iTextSharp.text.pdf
Imports iTextSharp.text
Imports System.Security.Cryptography.X509Certificates
Imports System.io
Imports Org.BouncyCastle.X509
Imports iTextSharp.text.pdf.security
Module Modul_KySo

    ''' <summary>
    ''' Returns the first certificate that is time-valid and whose subject name contains Ma_so_Thue,
    ''' or Nothing after showing a warning box. Store errors are swallowed by the empty Catch, so
    ''' they also end in the Nothing path.
    ''' </summary>
    Function GetCertificateFromStore(ByVal Ma_so_Thue As String) As System.Security.Cryptography.X509Certificates.X509Certificate2
        Dim Chung_Thu_Num As System.Security.Cryptography.X509Certificates.X509Certificate2
        Dim B_Tim_Thay As Boolean = False
        Dim x509Store As X509Store = New X509Store(StoreName.My, StoreLocation.CurrentUser)
        Try
            ' OpenExistingOnly makes Open fail if the store does not exist; that failure falls
            ' through to the "not found" message.
            x509Store.Open(OpenFlags.OpenExistingOnly)
            Dim AllCerts As X509Certificate2Collection = x509Store.Certificates
            ' First narrows to certificates valid at this moment. FindBySubjectName then does a
            ' substring match, so a short Ma_so_Thue can match several certificates.
            Dim FoundCerts As X509Certificate2Collection = AllCerts.Find(X509FindType.FindByTimeValid, DateTime.Now, False)
            FoundCerts = FoundCerts.Find(X509FindType.FindBySubjectName, Ma_so_Thue, False)


            If FoundCerts.Count > 0 Then
                Dim Chung_thu2 As System.Security.Cryptography.X509Certificates.X509Certificate2
                For I As Integer = 0 To FoundCerts.Count - 1
                    Chung_thu2 = FoundCerts.Item(I)
                    ' Re-checks expiry by parsing the expiration string back into a Date with the
                    ' current culture. Only the first certificate in collection order that passes
                    ' is returned.
                    Dim Date1 As Date = Date.Parse(Chung_thu2.GetExpirationDateString)
                    Dim Ngay_Het_Han As Date = Date1
                    Dim Ngay_Hien_Tai As Date = Date.Now
                    If Ngay_Het_Han >= Ngay_Hien_Tai Then
                        B_Tim_Thay = True
                        Chung_Thu_Num = Chung_thu2
                        ' Jumps past the warning so a found certificate is returned without the
                        ' message.
                        GoTo FINISH_CERTIFICATE
                    End If
                Next

            End If
        Catch ex As Exception
        Finally
            x509Store.Close()
        End Try
        If Not B_Tim_Thay Then
            MsgBox("Kh" & ChrW(244) & "ng t" & ChrW(236) & "m th" & ChrW(7845) & "y USB ch" & ChrW(7919) & " k" & ChrW(253) & " s" & ChrW(7889) & " " & Ma_so_Thue, MsgBoxStyle.Exclamation, "ElroRex K" & ChrW(253) & " " & ChrW(273) & ChrW(7879) & " t" & ChrW(7917))
            Chung_Thu_Num = Nothing
        End If
FINISH_CERTIFICATE:
        Return Chung_Thu_Num
    End Function
    ''' <summary>
    ''' Left1 chooses a signature box on the left or right half of the last page. On success the
    ''' original file is replaced by the signed one. If no certificate is found, reading RawData
    ''' from Nothing throws, and the outer Catch returns False with the original untouched.
    ''' </summary>
    Public Function Sign_Pdf_LeTrai_Phai(ByVal File_PDF As String, ByVal Masothue As String, ByVal Left1 As Boolean) As Boolean
        Dim Bo_thanhcong As Boolean = True
        Dim Height As Integer = 20
        Dim Width As Integer = 70
        Dim x_Pos As Integer = 0
        Dim reader As PdfReader = Nothing
        Dim outStream As FileStream = Nothing
        Try
            Dim File_PDF_Temp As String = File_PDF
            ' Keeps the folder part including the trailing backslash. For example, "C:\Inv\a.pdf"
            ' gives "C:\Inv\" and then "C:\Inv\Temp.PDF". With no backslash, InStrRev is 0 and the
            ' temp file becomes "Temp.PDF" in the current directory.
            File_PDF_Temp = Left(File_PDF_Temp, InStrRev(File_PDF_Temp, "\", Len(File_PDF_Temp)))
            File_PDF_Temp = File_PDF_Temp & "Temp.PDF"
            If Dir(File_PDF_Temp) <> "" Then Kill(File_PDF_Temp)
            Dim x509Cert As System.Security.Cryptography.X509Certificates.X509Certificate2
            x509Cert = GetCertificateFromStore(Masothue) 'Chung thu cong ty

            'Load chung thu KS
            Dim objCertParser As Org.BouncyCastle.X509.X509CertificateParser
            Dim chain As Org.BouncyCastle.X509.X509Certificate()
            objCertParser = New Org.BouncyCastle.X509.X509CertificateParser()
            ' iText needs the certificate chain as BouncyCastle objects, so the .NET certificate's
            ' DER bytes are re-parsed. The chain holds only the signer certificate.
            chain = New Org.BouncyCastle.X509.X509Certificate() {objCertParser.ReadCertificate(x509Cert.RawData)}
            Dim pks As IExternalSignature = New iTextSharp.text.pdf.security.X509Certificate2Signature(x509Cert, "SHA-256")

            'Ky so
            reader = New PdfReader(File_PDF)
            outStream = New FileStream(File_PDF_Temp, FileMode.Create)
            ' The final True opens the stamper in append mode, so the signature is added as an
            ' incremental update after the original bytes.
            Dim stamper As PdfStamper = PdfStamper.CreateSignature(reader, outStream, "\"c, Nothing, True)
            Dim appearance As PdfSignatureAppearance = stamper.SignatureAppearance

            Dim objImage As iTextSharp.text.Image
            Dim Png As New MemoryStream() : My.Resources.Check_Sign.Save(Png, System.Drawing.Imaging.ImageFormat.Png)
            objImage = iTextSharp.text.Image.GetInstance(Png.ToArray())
            appearance.SignatureGraphic = objImage
            appearance.Render = PdfSignatureAppearance.SignatureRender.Description
            appearance.SignatureGraphic.SetAbsolutePosition(10, 15)
            ' A square template, Width by Width (70x70), carries the check-mark image for the
            ' stamp annotation.
            Dim tp As PdfTemplate = PdfTemplate.CreateTemplate(stamper.Writer, Width, Width)
            tp.AddImage(objImage)

            If Left1 Then
                x_Pos = 55
            Else
                ' The Double result is rounded into the Integer. For a 595-point-wide page,
                ' 297.5+25 = 322.5 rounds to even, giving 322.
                x_Pos = reader.GetPageSize(1).Width / 2 + 25
            End If
            ' The stamp spans x_Pos to x_Pos+60 horizontally and 20 to 55 vertically. With Left1
            ' that is (55,20)-(115,55), over the left end of the signature box set below.
            Dim rect As New iTextSharp.text.Rectangle(x_Pos, Height, x_Pos + Width - 10, Width - 15)
            Dim annot As PdfAnnotation =
           PdfAnnotation.CreateStamp(stamper.Writer, rect, Nothing, Guid.NewGuid.ToString())
            annot.SetAppearance(PdfName.N, tp)
            ' The stamp goes on the last page, while page widths are always measured on page 1.
            stamper.AddAnnotation(annot, reader.NumberOfPages)

            ' Loads times.ttf from the application folder with Identity-H encoding and embedding,
            ' so the Vietnamese text in Layer2Text can be drawn. A missing font file throws into
            ' the outer Catch.
            Dim objnor As BaseFont = BaseFont.CreateFont(Application.StartupPath.ToString + "\times.ttf", BaseFont.IDENTITY_H, BaseFont.EMBEDDED)
            Dim c3 As New BaseColor(255, 0, 0)
            Dim objfont As Font = New Font(objnor, 8, 0, c3)

            Dim ngay_Hien_tai As String
            Dim Chuky_Name As String = x509Cert.Subject.ToString
            Try
                ' Takes the common name out of a subject like "CN=ABC, O=X": Mid after "CN="
                ' leaves "ABC, O=X", and the comma cut leaves "ABC".
                Chuky_Name = Mid(Chuky_Name, InStr(Chuky_Name, "CN=", CompareMethod.Binary) + 3)
                If InStr(Chuky_Name, ",", CompareMethod.Binary) > 0 Then
                    Chuky_Name = Left(Chuky_Name, InStr(Chuky_Name, ",", CompareMethod.Binary) - 1)
                End If
            Catch ex As Exception

            End Try


            ' Now is written as dd/MM/yyyy whatever the current culture, so cutting it to 10
            ' characters keeps exactly the date.
            ngay_Hien_tai = Now.ToString("dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture)
            ngay_Hien_tai = Left(ngay_Hien_tai, 10)

            appearance.Layer2Text = "Ký bởi   : " + Masothue + " - " + UCase(Chuky_Name) + vbCrLf + "Ký ngày : " + ngay_Hien_tai
            appearance.Layer2Font = objfont
            appearance.Layer4Text = ""
            appearance.Reason = ""
            appearance.Contact = Chuky_Name
            appearance.Location = ""
            appearance.Acro6Layers = True
            ' Certifies the document with no changes allowed, so later edits to the PDF break the
            ' certification.
            appearance.CertificationLevel = PdfSignatureAppearance.CERTIFIED_NO_CHANGES_ALLOWED
            Width = 70
            Height = 20
            If Left1 Then
                x_Pos = 60
                ' Left box: from x=60 to half the page width minus 10, with y from 20 to 70. On a
                ' 595-point page that is (60,20)-(287.5,70).
                Dim rect2 As New iTextSharp.text.Rectangle(x_Pos, Height, reader.GetPageSize(1).Width / 2 - 10, Width) 'Left, bottom, height/2, width
                rect2.BackgroundColor = New iTextSharp.text.BaseColor(255, 255, 255)
                rect2.BorderColor = BaseColor.BLUE
                rect2.GrayFill = 0
                rect2.BorderWidth = 1
                appearance.SetVisibleSignature(rect2, reader.NumberOfPages, Nothing)
            Else
                ' Right box: 297.5+30 = 327.5 rounds to 328, and the box runs to width minus 20.
                ' On a 595-point page that is (328,20)-(575,70).
                x_Pos = reader.GetPageSize(1).Width / 2 + 30
                Dim rect2 As New iTextSharp.text.Rectangle(x_Pos, Height, reader.GetPageSize(1).Width - 20, Width) 'Left, bottom, height/2, width


                rect2.BackgroundColor = New iTextSharp.text.BaseColor(255, 255, 255)
                rect2.BorderColor = BaseColor.BLUE
                rect2.GrayFill = 0
                rect2.BorderWidth = 1
                appearance.SetVisibleSignature(rect2, reader.NumberOfPages, Nothing)
            End If
            Dim layer2 As PdfTemplate = appearance.GetLayer(1)
            Try
                ' Makes a detached CMS signature with no CRL, OCSP or timestamp. An estimated size
                ' of 0 leaves the reserved space to iText. This call also writes the signed PDF to
                ' outStream.
                MakeSignature.SignDetached(appearance, pks, chain, Nothing, Nothing, Nothing, 0, CryptoStandard.CMS)

            Catch ex As Exception
                Bo_thanhcong = False
                MsgBox("Kh" & ChrW(244) & "ng k" & ChrW(253) & " s" & ChrW(7889) & " " & ChrW(273) & ChrW(432) & ChrW(7907) & "c.", MsgBoxStyle.Exclamation, Module1.TieuDe_ElroRexPro)
            End Try
            ' Both files must be closed before the original can be deleted and replaced below.
            reader.Close()
            outStream.Close()
            If Bo_thanhcong Then
                ' The replace runs only after a successful signature, so a failed signing leaves
                ' the source PDF as it was.
                System.IO.File.Delete(File_PDF)
                System.IO.File.Copy(File_PDF_Temp, File_PDF)
                System.IO.File.Delete(File_PDF_Temp)
            End If
        Catch ex As Exception
            Bo_thanhcong = False
            If reader IsNot Nothing Then reader.Close()
            If outStream IsNot Nothing Then outStream.Close()
        End Try
        Return Bo_thanhcong
    End Function
    ''' <summary>
    ''' Signs the element with Id "InvoiceData" and adds a signing-time property. The resulting
    ''' Signature is placed under the root's DSCKS child, and the file is overwritten. Returns True
    ''' only when the file has been saved.
    ''' </summary>
    Public Function Sign_XML(ByVal Masothue As String, ByVal File_XML As String) As Boolean
        Dim Bo_ky As Boolean = False
        '---Get certificate 
        Dim Chung_thu_KS As System.Security.Cryptography.X509Certificates.X509Certificate2
        Dim Loi_Ky_WriteFile As String = "HOADON_DIENTU"
        ' Clears any earlier error text first, so after this call "Sign_Error" holds either
        ' nothing or this call's exception.
        Module1.Write_Str(Loi_Ky_WriteFile, "Sign_Error", "", Module1.File_Config)
        Try
            Dim rsaKey As New RSACryptoServiceProvider
            Dim xmlDoc As XmlDocument = Nothing
            Dim signedXML As SignedXml = Nothing
            Dim dsigC14 As XmlDsigC14NTransform = Nothing
            Dim EnvelopedSignature As XmlDsigEnvelopedSignatureTransform = Nothing
            Dim Reference As Reference = Nothing
            Dim KeyInfo As KeyInfo = Nothing
            Dim xmlSignature As XmlElement = Nothing
            Dim password As System.Security.SecureString = Nothing
            ' GET CERT FROM USB
            Chung_thu_KS = GetCertificateFromStore(Masothue)
            ' The certificate's private key is narrowed to RSACryptoServiceProvider, so a key of
            ' another type throws into the outer Catch.
            rsaKey = Chung_thu_KS.PrivateKey
            ' Load the passed XML file into the document.
            xmlDoc = New XmlDocument()
            ' Whitespace is kept because any change to it would alter the canonicalized bytes the
            ' signature covers.
            xmlDoc.PreserveWhitespace = True
            xmlDoc.Load(File_XML)
            ' ---- Sign 

            ' Create a SignedXml object.
            signedXML = New SignedXml(xmlDoc)
            signedXML.SigningKey = rsaKey

            ' Create a reference to be signed.
            Reference = New Reference
            ' The document must contain an element whose Id is "InvoiceData". Otherwise
            ' ComputeSignature fails and the error is logged.
            Reference.Uri = "#InvoiceData"
            'Add an XmlDsigC14NTransform to the reference.
            dsigC14 = New XmlDsigC14NTransform

            Reference.AddTransform(dsigC14)
            EnvelopedSignature = New XmlDsigEnvelopedSignatureTransform
            ' The enveloped transform drops the Signature itself from the digest, which allows it
            ' to sit inside the signed document.
            Reference.AddTransform(EnvelopedSignature)
            signedXML.AddReference(Reference)

            'Add certificate to key info

            KeyInfo = New KeyInfo
            Dim KeyInfoX509Data As New KeyInfoX509Data(Chung_thu_KS)
            ' KeyInfo carries both the RSA public key value and the certificate with its subject
            ' name.
            KeyInfo.AddClause(New RSAKeyValue(rsaKey))
            KeyInfoX509Data.AddSubjectName(Chung_thu_KS.Subject)
            KeyInfo.AddClause(KeyInfoX509Data)

            Dim Host_name As String = Chung_thu_KS.Subject.ToString
            If InStr(Host_name, "CN=", CompareMethod.Binary) <> 0 Then
                Host_name = Mid(Host_name, InStr(Host_name, "CN=", CompareMethod.Binary) + 3)
            ElseIf InStr(Host_name, "CN =", CompareMethod.Binary) <> 0 Then
                Host_name = Mid(Host_name, InStr(Host_name, "CN =", CompareMethod.Binary) + 4)
            End If
            Dim Ngay_Thang As String = Now
            Dim Ngay_Thang_Str As String = ""
            ' Builds a local time in the form yyyy-MM-ddTHH:mm:ss by turning Now into a string and
            ' back with CDate under the current culture.
            Ngay_Thang_Str = Year(CDate(Ngay_Thang)) & "-" & Month(CDate(Ngay_Thang)).ToString("00") & "-" & DateAndTime.Day(CDate(Ngay_Thang)).ToString("00") & "T" & Hour(CDate(Ngay_Thang)).ToString("00") & ":" & Minute(CDate(Ngay_Thang)).ToString("00") & ":" & Second(CDate(Ngay_Thang)).ToString("00")

            signedXML.KeyInfo = KeyInfo
            Dim URI As String = xmlDoc.DocumentElement.NamespaceURI
            Dim Id_Sign As String = "NMua"
            Dim nSign As XmlElement = xmlDoc.CreateElement("SignatureProperties", "http://www.w3.org/2000/09/xmldsig#")

            Dim dObject As DataObject = New DataObject()
            dObject.Id = "TimeStamp-" & Id_Sign
            ' The data is the node list holding nSign itself, so the SignatureProperty children
            ' appended below are still part of the signed object.
            dObject.Data = nSign.SelectNodes(".")
            signedXML.AddObject(dObject)

            Dim rf As New Reference()
            ' A second reference signs the timestamp object by its Id "TimeStamp-NMua".
            rf.Uri = "#TimeStamp-" & Id_Sign
            rf.Type = "http://www.w3.org/2000/09/xmldsig#SignatureProperties"
            signedXML.AddReference(rf)

            'Create new SignatureProperty for new reference

            Dim nProperty As XmlElement = xmlDoc.CreateElement("SignatureProperty", "http://www.w3.org/2000/09/xmldsig#")
            nProperty.SetAttribute("Id", Id_Sign & "_TimeStamp")
            ' Signature.Id is not set at this point, so Target becomes "#NMua". That is the Id
            ' given to the Signature element after signing.
            nProperty.SetAttribute("Target", "#" & Id_Sign & signedXML.Signature.Id)
            nSign.AppendChild(nProperty)

            ' Add SignatureTime
            Dim nTime As XmlElement = xmlDoc.CreateElement("SigningTime", "http://www.w3.org/2000/09/xmldsig#")
            nTime.InnerText = Ngay_Thang_Str
            nProperty.AppendChild(nTime)
            'end add SignatureTime
            Try
                'Sign xml

                signedXML.ComputeSignature()
                'Append Signature
                xmlSignature = signedXML.GetXml
                ' Finds the root's first child element named DSCKS. If there is none, AppendChild
                ' on Nothing throws and the error is logged instead of saving.
                Dim NActiveSignature As XmlNode = xmlDoc.DocumentElement("DSCKS")
                Dim NSignature As XmlElement = xmlDoc.CreateElement(Id_Sign, URI)
                ' The Id attribute lies outside SignedInfo, so setting it after ComputeSignature
                ' leaves the signature valid.
                xmlSignature.SetAttribute("Id", Id_Sign)
                NSignature.AppendChild(xmlDoc.ImportNode(xmlSignature, True))
                NActiveSignature.AppendChild(NSignature)
                ' Saving overwrites the input file. Nothing is written to disk if any earlier step
                ' threw.
                xmlDoc.Save(File_XML)
                Bo_ky = True
            Catch ex As Exception
                Loi_Ky_WriteFile = "HOADON_DIENTU"
                Module1.Write_Str(Loi_Ky_WriteFile, "Sign_Error", ex.ToString, Module1.File_Config)


            End Try

        Catch ex As Exception

            Loi_Ky_WriteFile = "HOADON_DIENTU"
            Module1.Write_Str(Loi_Ky_WriteFile, "Sign_Error", ex.ToString, Module1.File_Config)
        End Try
        Return Bo_ky
    End Function

End Module
