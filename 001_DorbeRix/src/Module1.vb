Imports System.IO
Imports System.IO.Path
Imports System.Security.Cryptography.Xml
Imports System.Net
Imports System.Xml
Imports System.Net.Mail.SmtpClient
Imports System.Security.Cryptography.X509Certificates
Imports System.Security.Cryptography
Imports System.Security
Imports System.Drawing.Imaging

''' <summary>
''' Collects shared helpers for a desktop program: INI reading and writing through Kernel32
''' wrappers, loading localized strings from an XML file into the global Language array, switching
''' the Windows default printer, Base64 and image conversions, FTP upload and download, and checking
''' or listing XML digital signatures and certificates. The public fields are program-wide state
''' that these helpers read: TenMayIn in Chon_MayIn, NgonNgu_VietNam_English in Load_NgonNgu, and
''' TieuDe_ElroRexPro as the title of the signature messages. NgonNgu_VietNam_English must be set
''' before Load_NgonNgu runs, since it names the XML element that is read. Most errors are caught
''' and shown in message boxes, and Boolean results report failure.
''' </summary>
Module Module1
    ''' <summary>
    ''' Filled by Load_NgonNgu with slot 0 left unused, so entry j holds the text of the j-th Table
    ''' node in the language file.
    ''' </summary>
    Public Language() As String
    Function OSWritePrivateProfileString(ByVal AppName$, ByVal KeyName$, ByVal keydefault$, ByVal FileName$) As Int16
        Return Kernel32.WritePrivateProfileStringA(AppName, KeyName, keydefault, FileName)
    End Function
    ''' <summary>
    ''' Passes straight through to Kernel32.GetPrivateProfileStringA, whose result is the number of
    ''' characters copied into ReturnString.
    ''' </summary>
    Function OSGetPrivateProfileString(ByVal AppName$, ByVal KeyName$, ByVal keydefault$, ByRef ReturnString$, ByVal NumBytes As Int16, ByVal FileName$) As Int16
        Return Kernel32.GetPrivateProfileStringA(AppName, KeyName, keydefault, ReturnString, NumBytes, FileName)
    End Function
    Public TenMayIn As String = ""
    Public ThaydoiDL As Boolean = False
    Public TieuDe_ElroRexPro As String = ""

    Public KhongHien_So_0000 As Boolean = False
    Public KhongHien_So_0000_GOC As Boolean = False
    Public Loai_View_PM As String = ""
    ''' <summary>
    ''' Both INI paths sit in the executable's folder and are fixed when the module's fields are
    ''' initialised.
    ''' </summary>
    Public File_Config As String = My.Application.Info.DirectoryPath & "\CONFIG.INI"
    Public File_Config_VAT As String = My.Application.Info.DirectoryPath & "\CONFIG_VAT.INI"
    Public MyConnectString_HoaDonDT As String = ""
    Public MyConnectString_BQ As String = ""
    Public Loai_HoaDon As Integer = 0
    Public Loai_PM As String = ""
    Public File_Anh_Nen As String = ""
    Public Path_FTP_Online As String = ""
    Public LogoPath_Online As String = ""
    Public WATER_MARK_Online As String = ""
    Public File_BienBan_Hoadon As String = ""
    Public File_BB_Online As String = ""
    Public Is_ChuKySo_HopLe As Boolean = True
    Public FTP_SERVER_HD As String = ""
    Public DANGNHAP_FTP_SERVER As String = ""
    Public MATKHAU_FTP_SERVER As String = ""
    Public NgonNgu_VietNam_English As String = ""
    Public Sub Load_NgonNgu()
        Dim i As Integer = 0
        Dim j As Integer = 1
        ' Resets the array to a single unused slot, so a reload replaces the old entries; if
        ' loading fails, only that slot remains.
        ReDim Language(0)
        Try
            Dim LoTrinh_Ngongu As String = My.Application.Info.DirectoryPath & "\CONFIG\Ngongu.xml"
            Dim Xml_NgonNgu As New XmlDocument
            Xml_NgonNgu.Load(LoTrinh_Ngongu)
            Dim Nodes_NgonNgu As XmlNodeList = Xml_NgonNgu.SelectNodes("/NewDataSet/Table")
            Dim Node_NgonNgu As XmlNode
            For Each Node_NgonNgu In Nodes_NgonNgu
                ' Grows the array by one per node, keeping the entries already read.
                ReDim Preserve Language(j)
                Try
                    ' Item returns Nothing when the node has no child with the selected language
                    ' name, so InnerText throws and the catch stores an empty entry, which keeps
                    ' indexes in step with node order.
                    Language(j) = Node_NgonNgu.Item(NgonNgu_VietNam_English).InnerText
                Catch ex As Exception
                    Language(j) = ""
                End Try
                j += 1
            Next
            Node_NgonNgu = Nothing
            Nodes_NgonNgu = Nothing
            Xml_NgonNgu = Nothing
        Catch ex As Exception
            ' Reached when the file is missing or is not well-formed XML.
            MessageBox.Show("Không thể kết nối đến CSDL ngôn ngữ, hãy kiểm tra lại." & vbNewLine & vbNewLine & ex.Message, "Ngôn ngữ", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub
    Public Sub Chon_MayIn(ByVal Cb_Print1 As String)
        Dim DefaultPrinter As String = ""
        Dim objNet = New Object()
        Dim pd As New System.Drawing.Printing.PrintDocument()
        Try
            DefaultPrinter = pd.PrinterSettings.PrinterName
            ' The switch is skipped when the requested printer equals TenMayIn; this routine does
            ' not update TenMayIn itself.
            If TenMayIn <> Cb_Print1 Then
                ' The WScript.Network COM object changes the Windows default printer, which
                ' PrintDocument objects created afterwards pick up.
                objNet = CreateObject("WScript.Network")
                objNet.SetDefaultPrinter(Cb_Print1)
                pd.PrinterSettings.PrinterName = Cb_Print1
                ' If the requested name is not a valid printer, the default captured before the
                ' change is restored.
                If pd.PrinterSettings.IsValid Then
                Else
                    objNet.SetDefaultPrinter(DefaultPrinter)
                End If
            End If
        Catch ex As Exception
            objNet.SetDefaultPrinter(DefaultPrinter)
        Finally
            objNet = Nothing
            pd = Nothing
        End Try
    End Sub
    Public Function mahoaBase64(ByVal Bydata() As Byte) As String
        If Bydata Is Nothing Then Throw New ArgumentNullException("Bydata")
        Return Convert.ToBase64String(Bydata)
    End Function
    Public Function Getini_Str(ByRef sAppName As String, ByRef sKeyWord As String, ByRef MyIniFile As String)
        On Error Resume Next
        Dim sDefault
        ' A missing section or key yields this single space instead of an error.
        sDefault = " "
        Dim r As Int16
        Dim sRet As String
        ' The 255 null characters form the buffer the API writes into, and its length is passed as
        ' the size limit.
        sRet = New String(vbNullChar, 255)
        r = OSGetPrivateProfileString(sAppName, sKeyWord, sDefault, sRet, Len(sRet), MyIniFile)
        ' r is the number of characters copied, so Left removes the unused null padding; a stored
        ' value abc gives r = 3 and returns abc.
        Getini_Str = Left(sRet, r)
    End Function
    Public Function Write_Str(ByRef sAppName As String, ByRef sKeyWord As String, ByRef sDefault As String, ByRef MyIniFile As String)
        Dim k As Int16
        k = OSWritePrivateProfileString(sAppName, sKeyWord, sDefault, MyIniFile)
        ' Returns the Win32 result unchanged, where nonzero means the value was written.
        Write_Str = k
    End Function
    Private Function GetCertificateFromStore(ByVal certName As String, ByVal Masothue As String) As X509Certificate2
        Dim store As X509Store = New X509Store(StoreLocation.CurrentUser)
        Try
            store.Open(OpenFlags.ReadOnly)
            Dim certCollection As X509Certificate2Collection = store.Certificates
            ' Only certificates valid at the current time are searched; FindBySubjectName then
            ' matches certName as a substring of the subject.
            Dim currentCerts As X509Certificate2Collection = certCollection.Find(X509FindType.FindByTimeValid, DateTime.Now, False)
            Dim signingCert As X509Certificate2Collection = currentCerts.Find(X509FindType.FindBySubjectName, certName, False)
            If signingCert.Count = 0 Then
                ' With no match, Masothue is shown in a warning and End stops the whole program,
                ' so a caller never receives Nothing.
                MsgBox("Không tìm thấy USB chữ ký số MST " & Masothue, MsgBoxStyle.Exclamation, "ElvoVio Ký điện tử")
                End
            End If
            ' When several certificates match, the first one is used.
            Return signingCert(0)
        Finally
            store.Close()
        End Try
    End Function

    ' Decode bytes from Base64 string. 
    Public Function giaimaBase64(ByVal base64 As String) As Byte()
        If base64 Is Nothing Then Throw New ArgumentNullException("base64")
        Return Convert.FromBase64String(base64)
    End Function
    Sub Create_Dir(ByVal Chuoi As String)
        ' Any MkDir failure is ignored and the loop moves on to the next folder.
        On Error Resume Next
        ' The search starts at position 4 to skip a drive prefix; for C:\A\B\f.txt the backslashes
        ' at 5 and 7 create C:\A and then C:\A\B.
        Dim Chuoi1 As String, a_Old As Integer = 4, i As Integer = 4
        While a_Old <> 0
            a_Old = InStr(i, Chuoi, "\")
            i = a_Old + 1
            If a_Old > 0 Then
                Chuoi1 = Left(Chuoi, a_Old - 1)
                ' Text after the last backslash is treated as a file name, so a path without a
                ' trailing backslash leaves its last folder uncreated.
                If Dir(Chuoi1, FileAttribute.Directory) = "" Then MkDir(Chuoi1)
            End If
        End While
    End Sub
    Public Function FTP_DowndloadFile(ByVal _FileName As String, ByVal _UploadPath As String, ByVal _FTPUser As String, ByVal _FTPPass As String, ByVal ShowTile As Boolean, ByVal SIZE1 As Double, ByVal Tb As Boolean) As Boolean
        Dim result As Boolean = True
        Const BufferSize As Integer = 1024
        Dim Buffer As Byte() = New Byte(BufferSize - 1) {}
        Dim reqFTP As FtpWebRequest
        Dim bc As Long
        Dim down As IO.Stream
        Dim outs As IO.Stream
        Dim readCount As Integer
        Try
            reqFTP = CType(WebRequest.Create(New Uri(_UploadPath)), FtpWebRequest)
            reqFTP.Credentials = New NetworkCredential(_FTPUser, _FTPPass)
            reqFTP.Method = WebRequestMethods.Ftp.DownloadFile
            down = reqFTP.GetResponse.GetResponseStream
            outs = File.Create(_FileName)
            readCount = 1
            ' readCount starts at 1 only so the loop is entered; a Read that returns 0 marks the
            ' end of the download.
            Do While readCount >= 1
                readCount = down.Read(Buffer, 0, BufferSize)
                If readCount > 0 Then
                    outs.Write(Buffer, 0, readCount)
                    bc = bc + readCount
                    ' The message loop is pumped only when ShowTile is set and SIZE1 is positive.
                    If ShowTile And SIZE1 > 0 Then
                        Application.DoEvents()
                    End If
                End If
            Loop
            outs.Close()
            down.Close()
        Catch ex As Exception
            ' Tb only decides whether the error is shown; the result is False either way.
            If Tb = True Then MessageBox.Show(ex.Message)
            result = False
        End Try
        Return result
    End Function
    Public Function FTP_UploadFile(ByVal _FileName As String, ByVal _UploadPath As String, ByVal _FTPUser As String, ByVal _FTPPass As String, ByVal ShowTile As Boolean) As Boolean
        Dim result As Boolean = True
        Dim objFile As New FileInfo(_FileName)
        Try
            Dim reqFTP As FtpWebRequest
            reqFTP = CType(FtpWebRequest.Create(New Uri(_UploadPath)), FtpWebRequest)
            reqFTP.Credentials = New NetworkCredential(_FTPUser, _FTPPass)
            ' Closes the control connection after the transfer and uses passive binary mode; the
            ' 20000 ms timeout equals 20 seconds.
            reqFTP.KeepAlive = False
            reqFTP.UsePassive = True
            reqFTP.UseBinary = True
            reqFTP.Timeout = 20000
            reqFTP.Method = WebRequestMethods.Ftp.UploadFile
            reqFTP.ContentLength = objFile.Length
            Dim BufferSize As Integer = 2048
            Dim Buffer(BufferSize - 1) As Byte
            Dim FileStream As FileStream = objFile.OpenRead()
            ' bc starts at one buffer because the percentage is shown after a block is written; a
            ' 5000-byte file shows 41 % after the first block and 82 % after the second.
            Dim bc As Double = BufferSize
            Dim URStream As Stream = reqFTP.GetRequestStream()
            Dim readCount As Integer = FileStream.Read(Buffer, 0, BufferSize)
            While readCount <> 0
                URStream.Write(Buffer, 0, readCount)
                readCount = FileStream.Read(Buffer, 0, BufferSize)
                If ShowTile = True Then
                    Frm_ScreenProgessBar.Hien_Tile(Math.Round(bc / objFile.Length * 100, 0) & " %")
                    Application.DoEvents()
                    bc = bc + BufferSize
                End If
            End While
            ' Closing the request stream finishes the upload.
            URStream.Close()
            URStream.Dispose()
            FileStream.Close()
            FileStream.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Upload Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            result = False
        End Try
        Return result
    End Function
    Public Function Check_Xml_Sign(ByVal FileXml As String, ByVal Check_Auto As Boolean, ByVal TT As String) As Boolean
        Dim Check_XL As Boolean = True
        Dim MyKey As String
        Try
            Dim signedXml As SignedXml
            Dim Keyused As XmlNodeList
            Dim KyHoadon As XmlNodeList
            Dim xmlDigitalSignature As XmlElement
            Dim xmlDoc As New XmlDocument()
            ' Whitespace is kept because signature digests cover the exact text, so dropping it
            ' would make valid signatures fail; a null XmlResolver stops external resources from
            ' being fetched.
            xmlDoc.PreserveWhitespace = True
            xmlDoc.XmlResolver = Nothing
            xmlDoc.Load(FileXml)
            ' Signatures are looked for only under the root's DSCKS child; if it is absent, the
            ' null reference reaches the outer catch, which reports a missing signature.
            xmlDigitalSignature = xmlDoc.DocumentElement.Item("DSCKS")
            Keyused = xmlDigitalSignature.GetElementsByTagName("Signature")
            For Each signatureNode As XmlNode In Keyused
                ' Only signatures with Id NBan or NMua are checked and others are ignored; a
                ' Signature without an Id attribute also lands in the outer catch.
                If signatureNode.Attributes.ItemOf("Id").InnerText = "NBan" Or signatureNode.Attributes.ItemOf("Id").InnerText = "NMua" Then
                    Try
                        MyKey = signatureNode.Attributes.ItemOf("Id").InnerText
                        signedXml = New SignedXml(xmlDoc)
                        signedXml.LoadXml(CType(signatureNode, XmlElement))
                        ' Without arguments, CheckSignature verifies against the key carried in
                        ' the signature's own KeyInfo.
                        If signedXml.CheckSignature() Then
                        Else
                            ' Check_Auto only chooses the message; the loop continues, so each
                            ' failing signature shows its own box.
                            If Check_Auto = False Then
                                Check_XL = False
                                MsgBox("Chữ ký không hợp lệ.", MsgBoxStyle.Exclamation, TieuDe_ElroRexPro)
                            Else
                                Check_XL = False
                                MsgBox("Dữ liệu của hóa đơn điện tử đã thay đổi nội dung. Bạn không thể mở được." & MyKey, MsgBoxStyle.Critical, TieuDe_ElroRexPro)
                            End If
                        End If
                    Catch ex As Exception
                        ' Load or verification errors mark the file invalid without a message.
                        Check_XL = False
                    End Try
                End If
            Next
        Catch ee As Exception
            Check_XL = False
            MsgBox("Dữ liệu của hóa đơn điện tử không có chữ ký số.", MsgBoxStyle.Critical, TieuDe_ElroRexPro)
        End Try
        Return Check_XL
    End Function
    Public Function Show_Xml_Sign(ByVal FileXml As String, ByVal MST As String) As Boolean
        Dim result As Boolean = True
        Dim MyKey As String
        Try
            Dim signedXml As SignedXml
            Dim Keyused As XmlNodeList
            Dim KyHoadon As XmlNodeList
            ' Create a new SignedXml object.
            Dim xmlDoc As New XmlDocument()
            ' Whitespace is not preserved here, since only the KeyName text is read and nothing is
            ' verified.
            xmlDoc.PreserveWhitespace = False
            xmlDoc.XmlResolver = Nothing
            xmlDoc.Load(FileXml)
            signedXml = New SignedXml(xmlDoc)

            ' Find the "Signature" node and create a new XmlNodeList object.
            KyHoadon = xmlDoc.GetElementsByTagName("Signature")

            ' The k-th Signature is paired with the k-th KeyName anywhere in the document; if
            ' there are fewer KeyName elements, Item returns Nothing and the catch shows the error
            ' and returns False.
            For k As Integer = 0 To KyHoadon.Count - 1
                Keyused = xmlDoc.GetElementsByTagName("KeyName")
                MyKey = Keyused.Item(k).InnerText
                ' InStr does a substring test, so each KeyName that contains MST is shown in its
                ' own box.
                If InStr(MyKey, MST) <> 0 Then
                    MsgBox(Keyused.Item(k).InnerText, MsgBoxStyle.Information, TieuDe_ElroRexPro)
                Else
                End If
            Next
        Catch ee As Exception
            MsgBox(ee.Message, MsgBoxStyle.Critical, "ElroRex Hóa đơn điện tử")
            result = False
        End Try
        Return result
    End Function
    Public Sub View_Certificate()
        Dim values As Array = System.Enum.GetValues(GetType(StoreName))
        Dim storeNames As IEnumerator = values.GetEnumerator
        Dim message As String = ""
        Dim count As Integer
        ' Each StoreName value is opened by name, which with this constructor means the current
        ' user's store.
        For Each storeName As StoreName In values
            Dim x509Store As X509Store = New X509Store(storeName.ToString)
            x509Store.Open(OpenFlags.ReadOnly)
            count = x509Store.Certificates.Count
            If (count > 0) Then
                ' The message restarts for each store, so every non-empty store gets its own
                ' message box.
                message = ("Store: " _
                            + (storeName.ToString + ControlChars.NewLine))

                Dim certs As X509Certificate2Enumerator = x509Store.Certificates.GetEnumerator

                While certs.MoveNext
                    Dim x509Cert As X509Certificate2 = certs.Current
                    message += "Friendly name: {0}" & x509Cert.FriendlyName & vbNewLine
                    message += ("Issued to: " _
                                + (x509Cert.GetNameInfo(X509NameType.SimpleName, False) + ControlChars.NewLine))
                    message += ("Issued by: " _
                                + (x509Cert.GetNameInfo(X509NameType.SimpleName, True) + ControlChars.NewLine))
                    message += ("Thumbprint: " _
                                + (x509Cert.Thumbprint + ControlChars.NewLine))
                    ' Releases the certificate's resources once its details have been read.
                    x509Cert.Reset()
                End While
                MsgBox(message)

            End If
            x509Store.Close()
        Next
    End Sub
    Public Function ImageToBase64(image As Image, format1 As String) As String
        Dim base64String As String = String.Empty
        Try
            Dim ms As MemoryStream = New MemoryStream()
            ' The format is matched exactly and case-sensitively; any other value saves nothing,
            ' so the result encodes zero bytes.
            If format1 = "JPG" Then
                image.Save(ms, ImageFormat.Jpeg)
            ElseIf format1 = "PNG" Then
                image.Save(ms, ImageFormat.Png)
            ElseIf format1 = "BMP" Then
                image.Save(ms, ImageFormat.Bmp)
            End If
            base64String = Convert.ToBase64String(ms.ToArray())
        Catch ex As Exception
            ' Handle exception here.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error Icon")
        End Try
        ' After a caught error, the message is shown and String.Empty is returned.
        Return base64String
    End Function
    Public Function Base64ToImage(ByVal base64String As String) As Image
        ' Convert base 64 string to byte[]
        Dim imageBytes As Byte() = Convert.FromBase64String(base64String)
        ' Convert byte[] to Image
        Dim ms As MemoryStream = New MemoryStream(imageBytes, 0, imageBytes.Length)
        ms.Write(imageBytes, 0, imageBytes.Length)
        ' The stream is not disposed, which Image.FromStream requires for as long as the returned
        ' Image is in use.
        Return Image.FromStream(ms, True)
    End Function


End Module
