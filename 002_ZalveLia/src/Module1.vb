Imports System.IO
Imports System.Text
Imports System.Security.Cryptography
Imports System.Security.Cryptography.X509Certificates
Imports System.Security.Cryptography.Xml
Imports System.Xml
Imports System.Net
Imports System.Data.SqlClient
Imports System.Drawing

Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports System.Drawing.Printing
''' <summary>
''' Shared module for a desktop e-contract and e-invoice program: it holds global settings (INI
''' paths, connection strings, FTP login, language, printer name), wraps the Win32 INI-file calls,
''' checks and shows XML digital signatures, signs Office files with a certificate picked by tax
''' code, moves files to and from an FTP server, checks tax-code check digits, and sets DevExpress
''' grid column masks. Settings flow through the INI helpers: Getini_Str and Write_Str read and
''' write File_Config. KySo_File_Excel_Doc_KhachHang reports each signing outcome back into that
''' file. Get_KySo_Auto must be set before signing, because it picks the certificate lookup and
''' whether failures are reported. Create_Dir_FTP builds each parent folder through FTP_CreateFolder
''' before an upload into that folder can succeed.
''' </summary>
Module Module1
    Public MST_CongTy As String
    Public MaCCCD_CongTy As String
    Public Ten_CongTy As String
    Public MNam As Integer
    ''' <summary>
    ''' Passes its arguments straight to the Kernel32 ANSI WritePrivateProfileString declaration;
    ''' per Win32 the result is non-zero on success and zero on failure.
    ''' </summary>
    Function OSWritePrivateProfileString(ByVal AppName$, ByVal KeyName$, ByVal keydefault$, ByVal FileName$) As Short
        Return Kernel32.WritePrivateProfileStringA(AppName, KeyName, keydefault, FileName)
    End Function
    ''' <summary>
    ''' Returns the number of characters copied into ReturnString; ReturnString must already hold at
    ''' least NumBytes characters, which Getini_Str ensures by pre-filling a 255-character buffer.
    ''' </summary>
    Function OSGetPrivateProfileString(ByVal AppName$, ByVal KeyName$, ByVal keydefault$, ByRef ReturnString$, ByVal NumBytes As Short, ByVal FileName$) As Short
        Return Kernel32.GetPrivateProfileStringA(AppName, KeyName, keydefault, ReturnString, NumBytes, FileName)
    End Function

    ''' <summary>
    ''' Printer name compared by Chon_MayIn; when the requested printer equals it, the default
    ''' printer is left untouched.
    ''' </summary>
    Public TenMayIn As String = ""
    Public ThaydoiDL As Boolean = False
    Public TieuDe_ElroRexPro As String = "Hợp đồng điện tử"
    ''' <summary>
    ''' INI file beside the executable; Write_Str calls in KySo_File_Excel_Doc_KhachHang record
    ''' signing results here.
    ''' </summary>
    Public File_Config As String = My.Application.Info.DirectoryPath & "\CONFIG.INI"
    Public File_Config_VAT As String = My.Application.Info.DirectoryPath & "\CONFIG_VAT.INI"
    Public Ten_Database_HopDongDientu As String = ""
    Public MyConnectString_HOPDONG As String = ""
    Public MyConnectString_BQ As String = "server=203.0.113.10;database=qlkh_banquyen;trusted_connection=false;uid=sa;pwd=YOUR_PASSWORD"
    Public MyConnectString_HoaDonDT As String = ""
    Public File_Anh_Nen As String = ""
    Public Path_FTP_Online As String = ""
    Public LogoPath_Online As String = ""
    Public File_BienBan_Hoadon As String = ""
    Public File_BB_Online As String = ""
    Public DANGNHAP_FTP_SERVER As String = ""
    Public MATKHAU_FTP_SERVER As String = ""
    ''' <summary>
    ''' When True, signing uses GetCertificateFromStore_Select and a failed signature is written to
    ''' the INI and shown to the user; when False, GetCertificateFromStore is used and failure only
    ''' returns False.
    ''' </summary>
    Public Get_KySo_Auto As Boolean = False
    Public Language() As String
    Public NgonNgu_VietNam_English As String = "VIETNAMESSE"
    ''' <summary>
    ''' Makes the named printer the Windows default through the WScript.Network COM object, then
    ''' checks the name with PrintDocument and puts back the earlier default if the name is not a
    ''' valid printer.
    ''' </summary>
    Public Sub Chon_MayIn(ByVal Cb_Print1 As String)
        Dim WshNetwork As Object

        Dim ObjPrint As New System.Drawing.Printing.PrintDocument
        Dim strOldDefaultPrinter As String = ""
        WshNetwork = New Object()
        Try

            ' The current default is read before anything changes so the Catch block and the
            ' IsValid check have a name to restore.
            strOldDefaultPrinter = ObjPrint.PrinterSettings.PrinterName
            If TenMayIn <> Cb_Print1 Then
                WshNetwork = CreateObject("WScript.Network")
                WshNetwork.SetDefaultPrinter(Cb_Print1)
                ObjPrint.PrinterSettings.PrinterName = Cb_Print1
                ' IsValid is False when no installed printer has this name, so the default set on
                ' the line above is undone.
                If ObjPrint.PrinterSettings.IsValid = False Then
                    WshNetwork.SetDefaultPrinter(strOldDefaultPrinter)
                End If
            End If

        Catch ex As Exception
            ' Any failure after the switch tries to restore the earlier default printer.
            WshNetwork.SetDefaultPrinter(strOldDefaultPrinter)
        Finally
            WshNetwork = Nothing
            ObjPrint = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Throws on Nothing instead of returning a value; an empty array gives an empty string.
    ''' </summary>
    Public Function mahoaBase64(ByVal Bydata() As Byte) As String

        If Bydata Is Nothing Then Throw New ArgumentNullException("Bydata")
        Return Convert.ToBase64String(Bydata)
    End Function
    ''' <summary>
    ''' Reads a key into a 255-character buffer of NUL characters and keeps only the characters the
    ''' API reports as copied. Example: a value "abc" gives a count of 3 and returns "abc". A
    ''' missing key or section copies the one-space default, so the caller gets " " rather than an
    ''' empty string. On Error Resume Next hides any failure, so errors never reach the caller.
    ''' </summary>
    Public Function Getini_Str(ByRef sAppName$, ByRef sKeyWord$, ByRef MyIniFile$)
        On Error Resume Next
        Dim sDataWord$, ikytu%
        Dim Ret As Object
        Ret = " "
        sDataWord = New String(Chr(0), 255)
        ' Len(sDataWord) is 255, so longer INI values come back cut to the buffer size.
        ikytu = OSGetPrivateProfileString(sAppName, sKeyWord, Ret, sDataWord, Len(sDataWord), MyIniFile)
        Getini_Str = Left$(sDataWord, ikytu)
    End Function
    ''' <summary>
    ''' Returns the API's Short result as an Object; zero means the write failed.
    ''' </summary>
    Public Function Write_Str(ByRef sAppName$, ByRef sKeyWord$, ByRef sDefault$, ByRef MyIniFile$)
        Dim result As Short

        result = OSWritePrivateProfileString(sAppName, sKeyWord, sDefault, MyIniFile)
        Write_Str = result
    End Function
    ''' <summary>
    ''' Searches the current user's personal store. It first keeps certificates whose validity
    ''' period covers the present time, then those whose subject name contains certName. Passing
    ''' False for validOnly means chain and revocation are not checked here.
    ''' </summary>
    Private Function GetCertificateFromStore1(ByVal certName As String, ByVal Masothue As String) As X509Certificate2
        Dim store As X509Store = New X509Store(StoreLocation.CurrentUser)
        Try
            'Mở bộ chứa
            store.Open(OpenFlags.ReadOnly)
            'Lật trong bộ chứa, tìm chứng chỉ đang active và chưa bị revoked với tên đã cho
            Dim Col As X509Certificate2Collection = store.Certificates
            Dim nextColl As X509Certificate2Collection = Col.Find(X509FindType.FindByTimeValid, DateTime.Now, False)
            nextColl = nextColl.Find(X509FindType.FindBySubjectName, certName, False)
            ' When nothing matches, the user sees a warning naming the tax code, and End stops the
            ' whole program instead of returning.
            If nextColl.Count = 0 Then
                MsgBox("Không tìm thấy USB chữ ký số MST " & Masothue, MsgBoxStyle.Exclamation, "ElroRex Ký điện tử")
                End
            Else
                ' With several matches, the first one in the filtered collection is used.
                GetCertificateFromStore1 = nextColl.Item(0)

            End If
        Finally
            store.Close()
        End Try
    End Function
    '<summary>
    '___ Giải mã Base64 sang dữ liệu nhị phân
    '</summary>
    '<param name="base64"></param>
    '<returns>Dữ liệu nhị phân</returns>
    Public Function giaimaBase64(ByVal base64 As String) As Byte()
        ' Throws on Nothing; Convert.FromBase64String throws FormatException for text that is not
        ' valid Base64.
        If base64 Is Nothing Then Throw New ArgumentNullException("base64")
        Return Convert.FromBase64String(base64)
    End Function
    ''' <summary>
    ''' Creates every ancestor folder of a path, one backslash at a time. Example "C:\A\B\f.txt":
    ''' the search starts at position 4, past "C:\". It finds "\" at 5 and creates "C:\A", then
    ''' finds 7 and creates "C:\A\B", then finds none and stops. Text after the last backslash is
    ''' never created, so a folder path needs a trailing "\".
    ''' </summary>
    Public Sub Create_Dir(ByVal Chuoi As String)
        ' Errors such as a MkDir failure are ignored and the walk continues with the next segment.
        On Error Resume Next
        Dim Path As String
        Dim I, J As Integer 'I: số tự trong chuổi, J: vị trí kí tự trong chuổi

        ' J only needs to be non-zero to enter the loop; I = 4 skips the drive root's backslash.
        J = 4
        I = 4
        While J <> 0
            J = InStr(I, Chuoi, "\")
            I = J + 1
            If J > 0 Then
                Path = Left(Chuoi, J - 1)
                If Dir(Path, FileAttribute.Directory) = "" Then
                    MkDir(Path)
                End If
            End If
        End While
    End Sub
    ''' <summary>
    ''' Checks the XML signatures in a file and returns True only if no checked signature failed and
    ''' at least one was checked. TT = "32" checks every Signature element. Any other TT checks only
    ''' Signature elements whose Id is "seller" or "buyer". Check_Auto picks silent early exit with
    ''' a single alarm message, or a message for each signature.
    ''' </summary>
    Public Function Check_Xml_Sign(ByVal FileXml As String, ByVal Check_Auto As Boolean, ByVal TT As String) As Boolean
        Dim result As Boolean = True
        Dim DaKiem As Boolean = False
        Try
            ' Nạp file XML cần kiểm tra
            Dim doc As New XmlDocument()
            ' Whitespace is kept because the signed digest covers the exact text; reformatting
            ' would make valid signatures fail.
            doc.PreserveWhitespace = True
            doc.Load(FileXml)
            ' Lấy chữ ký, và xác thực
            Dim signedXml As New SignedXml(doc)

            ' Tìm node <Signature>
            Dim nodeList As XmlNodeList
            If TT = "32" Then
                nodeList = doc.GetElementsByTagName("Signature")
            Else
                nodeList = doc.GetElementsByTagName("Signature")
            End If
            ' Kiểm tra các nodes
            Dim signatureNode As Object
            ' One SignedXml object is reused; each LoadXml replaces the signature it verifies.
            For Each signatureNode In nodeList
                Try
                    Dim Store As String
                    If TT = "32" Then
                        ' Nạp chữ ký
                        signedXml.LoadXml(CType(signatureNode, XmlElement))
                        Dim nodes As XmlNodeList = doc.GetElementsByTagName("KeyName")
                        If nodes.Count > 0 Then Store = nodes.Item(0).InnerText
                    Else
                        Dim idAttr As XmlNode = CType(signatureNode, XmlElement).Attributes.GetNamedItem("Id")
                        If idAttr Is Nothing Then Continue For
                        Store = idAttr.Value
                        ' Nếu không phải chữ ký seller/buyer thì bỏ qua
                        If Not (Store = "seller" Or Store = "buyer") Then Continue For
                        ' Nạp chữ ký
                        signedXml.LoadXml(CType(signatureNode, XmlElement))
                    End If

                    ' DaKiem records that a signature was actually checked, so a file with no
                    ' eligible signature returns False at the end.
                    DaKiem = True
                    ' CheckSignature() verifies with the key carried in the signature's own
                    ' KeyInfo.
                    If signedXml.CheckSignature() Then
                        If Not Check_Auto Then
                            MsgBox("Chữ ký hợp lệ.", MsgBoxStyle.Information, "ElroRex Hóa đơn điện tử")
                        Else
                            ' In automatic mode the first valid signature ends the loop, so later
                            ' signatures go unchecked. A failure earlier in the loop still makes
                            ' the result False: invalid then valid returns False.
                            Exit For
                        End If
                    Else
                        If Not Check_Auto Then
                            ' A failed signature does not stop the loop; in manual mode two
                            ' signatures, one valid and one not, give two messages and a False
                            ' result.
                            result = False
                            MsgBox("Chữ ký không hợp lệ.", MsgBoxStyle.Exclamation, "ElroRex Hóa đơn điện tử")
                        Else
                            result = False
                            MsgBox("Dữ liệu của hóa đơn điện tử đã thay đổi nội dung. Bạn không thể mở được.", MsgBoxStyle.Critical, "ElroRex Hóa đơn điện tử")
                        End If
                    End If

                Catch ex As Exception
                    ' A signature that throws while loading or verifying counts as invalid.
                    result = False
                    If Not Check_Auto Then
                        MsgBox("Chữ ký không hợp lệ.", MsgBoxStyle.Exclamation, "ElroRex Hóa đơn điện tử")
                    Else
                        MsgBox("Dữ liệu của hóa đơn điện tử đã thay đổi nội dung. Bạn không thể mở được.", MsgBoxStyle.Critical, "ElroRex Hóa đơn điện tử")
                    End If
                End Try
            Next
        Catch ex As Exception
            ' An unreadable or malformed file reports tampering and returns False at once.
            MsgBox("Dữ liệu của hóa đơn điện tử đã thay đổi nội dung. Bạn không thể mở được.", MsgBoxStyle.Critical, "ElroRex Hóa đơn điện tử")
            Check_Xml_Sign = False
            Exit Function
        End Try
        Check_Xml_Sign = result And DaKiem
    End Function
    ''' <summary>
    ''' Loads the XML and, for each Signature element, shows the KeyName at the same position when
    ''' it contains MST. An empty MST matches every key name, because InStr returns 1 for an empty
    ''' search string. If there are fewer KeyName elements than signatures, the missing item throws.
    ''' The Catch then shows the exception text and the function returns False.
    ''' </summary>
    Public Function Show_Xml_Sign(ByVal FileXml As String, ByVal MST As String) As Boolean
        Dim result As Boolean = True
        Try
            ' Nạp file XML cần kiểm tra
            Dim doc As New XmlDocument()
            ' Whitespace is not kept here because the signatures are only read for display, not
            ' verified.
            doc.PreserveWhitespace = False
            doc.Load(FileXml)
            ' Lấy chữ ký, và xác thực
            Dim signedXml As New SignedXml(doc)

            ' Tìm node <Signature>
            Dim nodeList As XmlNodeList
            nodeList = doc.GetElementsByTagName("Signature")
            ' Kiểm tra các nodes
            Dim kiem As String
            Dim nodes As XmlNodeList
            Dim I As Integer
            For I = 0 To nodeList.Count - 1
                nodes = doc.GetElementsByTagName("KeyName")
                kiem = nodes.Item(I).InnerText
                If InStr(kiem, MST) <> 0 Then
                    MsgBox(nodes.Item(I).InnerText, MsgBoxStyle.Information, TieuDe_ElroRexPro)
                Else

                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ElroRex Hóa đơn điện tử")
            Show_Xml_Sign = False
            Exit Function
        End Try
        Show_Xml_Sign = result
    End Function
    ''' <summary>
    ''' Walks every StoreName value in the current user's certificate location. It shows one message
    ''' box per non-empty store, listing each certificate's friendly name, subject, issuer and
    ''' thumbprint.
    ''' </summary>
    Public Sub View_Certificate()
        Dim Sci As System.Collections.IEnumerator
        Dim strValue As String
        Dim storeNames As System.Array = [Enum].GetValues( _
          GetType(StoreName))
        Sci = storeNames.GetEnumerator()
        strValue = ""
        Dim count As Integer
        Dim sn As StoreName
        For Each sn In storeNames
            ' Create an X509Store object.
            Dim store As New X509Store(sn.ToString())
            ' Open the store.
            store.Open(OpenFlags.ReadOnly)
            count = store.Certificates.Count
            If count > 0 Then
                ' Assignment, not append, so each message box holds only the current store's
                ' certificates.
                strValue = "Store: " & sn.ToString() + vbCrLf
                ' Display the friendly name of each certificate.
                Dim sei As System.Security.Cryptography.X509Certificates.X509Certificate2Enumerator
                sei = store.Certificates.GetEnumerator()
                Dim cert As X509Certificate2
                While sei.MoveNext()
                    cert = sei.Current
                    strValue += "Friendly name: {0}" + cert.FriendlyName + vbCrLf
                    strValue += "Issued to: " & cert.GetNameInfo( _
                     X509NameType.SimpleName, False) + vbCrLf
                    strValue += "Issued by: " & cert.GetNameInfo( _
                     X509NameType.SimpleName, True) + vbCrLf
                    strValue += "Thumbprint: " & cert.Thumbprint + vbCrLf
                    ' Reset releases the certificate object once its details have been copied into
                    ' the text.
                    cert.Reset()
                End While
                MsgBox(strValue)
            End If
            store.Close()

        Next


    End Sub
    ''' <summary>
    ''' If image or format is Nothing nothing is saved, the stream stays empty and the result is an
    ''' empty string.
    ''' </summary>
    Public Function ImageToBase64(ByVal image As Image, ByVal format As System.Drawing.Imaging.ImageFormat) As String
        Using ms As New MemoryStream()
            ' Convert Image to byte[]
            If image IsNot Nothing AndAlso format IsNot Nothing Then image.Save(ms, format)
            Dim bytes As Byte() = ms.ToArray()
            ' Convert byte[] to Base64 String
            Return Convert.ToBase64String(bytes)
        End Using
    End Function
 
    ''' <summary>
    ''' Decodes Base64 into a bitmap. The stream is not disposed, because an Image built by
    ''' FromStream needs its stream for the image's whole lifetime.
    ''' </summary>
    Public Function Base64ToImage(ByVal base64String As String) As Image
        ' Convert Base64 String to byte[]
        Dim imageBytes As Byte() = Convert.FromBase64String(base64String)
        Dim ms As New MemoryStream(imageBytes, 0, imageBytes.Length)

        ' Convert byte[] to Image
        ms.Write(imageBytes, 0, imageBytes.Length)
        Return Image.FromStream(ms, True)
    End Function

    Public Sub Create_Dir_FTP(ByVal FTP_SERVER1 As String, ByVal _UploadPath As String, ByVal _FTPUser As String, ByVal _FTPPass As String)
        On Error Resume Next
        Dim Path As String
        Dim J, K As Integer 'I: số tự trong chuổi, J: vị trí kí tự trong chuổi

        ' J only needs to be non-zero to start the loop.
        J = 4
        K = Len("Ftp://" & FTP_SERVER1 & "/") + 1
        While J <> 0
            J = InStr(K, _UploadPath, "/")
            K = J + 1
            If J > 0 Then
                Path = Left(_UploadPath, J - 1)
                ' The result is not checked, so a folder that already exists does not stop the
                ' walk.
                FTP_CreateFolder(Path, _FTPUser, _FTPPass)
            End If
        End While
    End Sub
    ''' <summary>
    ''' Sends one FTP MKD request and returns False on any exception. FtpWebRequest throws on an
    ''' error reply, so a folder that already exists also returns False.
    ''' </summary>
    Public Function FTP_CreateFolder(ByVal _UploadPath As String, ByVal _FTPUser As String, ByVal _FTPPass As String) As Boolean
        FTP_CreateFolder = True
        Try
            Dim _FTPRequest As FtpWebRequest = DirectCast(FtpWebRequest.Create(New Uri(_UploadPath)), FtpWebRequest)
            _FTPRequest.Credentials = New NetworkCredential(_FTPUser, _FTPPass)
            _FTPRequest.KeepAlive = False
            _FTPRequest.UsePassive = True
            _FTPRequest.UseBinary = True
            ' One-second timeout; KeepAlive False closes the control connection after this single
            ' command.
            _FTPRequest.Timeout = 1000
            _FTPRequest.Method = WebRequestMethods.Ftp.MakeDirectory
            Dim _FTPResponse As FtpWebResponse = DirectCast(_FTPRequest.GetResponse, FtpWebResponse)
            _FTPResponse.Close()
        Catch ex As Exception
            FTP_CreateFolder = False
        End Try
    End Function
    ''' <summary>
    ''' Deletes one remote file; on any error it shows the message and returns False.
    ''' </summary>
    Public Function FTP_DeleteFile(ByVal _UploadPath As String, ByVal _FTPUser As String, ByVal _FTPPass As String) As Boolean
        FTP_DeleteFile = True

        Try
            Dim _FTPRequest As FtpWebRequest = DirectCast(FtpWebRequest.Create(New Uri(_UploadPath)), FtpWebRequest)
            _FTPRequest.Credentials = New NetworkCredential(_FTPUser, _FTPPass)
            _FTPRequest.KeepAlive = False
            _FTPRequest.UsePassive = True
            _FTPRequest.UseBinary = True
            _FTPRequest.Timeout = 1000
            _FTPRequest.Method = WebRequestMethods.Ftp.DeleteFile
            Dim _FTPResponse As FtpWebResponse = DirectCast(_FTPRequest.GetResponse, FtpWebResponse)
            _FTPResponse.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            FTP_DeleteFile = False
        End Try
    End Function
    ''' <summary>
    ''' Downloads a remote file into _FileName, overwriting any local file, in 1 KB chunks. Tb
    ''' decides whether an error is shown; the return value is False on any exception.
    ''' </summary>
    Public Function FTP_DowndloadFile(ByVal _FileName As String, ByVal _UploadPath As String, ByVal _FTPUser As String, ByVal _FTPPass As String, ByVal ShowTile As Boolean, ByVal SIZE1 As Double, ByVal Tb As Boolean) As Boolean
        FTP_DowndloadFile = True
        Dim iBytes As Long
        Dim ReadCount As Integer
        Dim buffer As Byte() = New Byte(1023) {}
        Try
            ' Tạo đối tượng FtpWebRequest
            Dim request As FtpWebRequest = DirectCast(WebRequest.Create(New Uri(_UploadPath)), FtpWebRequest)

            ' Xác định player login username và password
            request.Credentials = New System.Net.NetworkCredential(_FTPUser, _FTPPass)
            ' Đưa ra lệnh download file
            request.Method = WebRequestMethods.Ftp.DownloadFile

            ' Thực thiện câu lệnh và đưa kết quả trả về vào Stream
            Using response As WebResponse = request.GetResponse()
            Dim reader As Stream = response.GetResponseStream()

            ' Đưa luông dữ liệu byte từ Stream đến Ouput file trong thư mục OUTPUT DIR
            Using fileStream As FileStream = File.Create(_FileName)
            ' Primes the loop; it ends when Read returns 0 at end of stream.
            ReadCount = 1
            ' Ghi dữ liệu vào file

            Do While (ReadCount >= 1)


                ReadCount = reader.Read(buffer, 0, 1024)
                If ReadCount > 0 Then
                    fileStream.Write(buffer, 0, ReadCount)
                    iBytes = iBytes + ReadCount
                    ' Only when progress display is on and a size was given does DoEvents let the
                    ' window repaint between chunks.
                    If ShowTile And SIZE1 > 0 Then

                        System.Windows.Forms.Application.DoEvents()
                    End If
                End If
            Loop


            ' Sau khi di chuyển được file đóng luồng dữ liệu lại
            fileStream.Close()
            reader.Close()
            End Using
            End Using

        Catch ex As Exception
            If Tb Then MessageBox.Show(ex.Message)
            FTP_DowndloadFile = False
        End Try
    End Function
    ''' <summary>
    ''' Uploads a local file in 2 KB chunks with ContentLength set to the file size. When ShowTile
    ''' is on, Frm_ScreenProgessBar.Hien_Tile gets a percentage after each chunk, and DoEvents keeps
    ''' the window responsive.
    ''' </summary>
    Public Function FTP_UploadFile(ByVal _FileName As String, ByVal _UploadPath As String, ByVal _FTPUser As String, ByVal _FTPPass As String, ByVal ShowTile As Boolean) As Boolean
        FTP_UploadFile = True
        Dim _FileInfo As New System.IO.FileInfo(_FileName)
        Dim _FtpWebRequest As System.Net.FtpWebRequest = Nothing
        Dim _FtpWebStream As System.IO.Stream
        Dim _FileStream As System.IO.FileStream = Nothing
        Dim _FTPBuffer As Byte()
        Dim _ContentLen As Integer
        Dim _PageCount As Double
        Try
            'xác định thông tin FTP 
            _FtpWebRequest = DirectCast(System.Net.FtpWebRequest.Create(New Uri(_UploadPath)), System.Net.FtpWebRequest)
            _FtpWebRequest.Credentials = New System.Net.NetworkCredential(_FTPUser, _FTPPass)
            _FtpWebRequest.KeepAlive = False
            _FtpWebRequest.UsePassive = True
            _FtpWebRequest.UseBinary = True
            ' Twenty-second timeout, longer than the one-second folder and delete requests, since
            ' a transfer takes longer.
            _FtpWebRequest.Timeout = 20000
            _FtpWebRequest.Method = System.Net.WebRequestMethods.Ftp.UploadFile ' hoặc ftp.AppendFile
            'Đặt đọc file
            _FtpWebRequest.ContentLength = _FileInfo.Length
            Const _PHYSICAL_BUFF_SIZE As Integer = 2048
            ReDim _FTPBuffer(_PHYSICAL_BUFF_SIZE - 1)
            _FileStream = _FileInfo.OpenRead
            ' _PageCount starts at one buffer because the first progress figure is shown after the
            ' first chunk is written.
            _PageCount = _PHYSICAL_BUFF_SIZE

            'Thực hiện viết file lên server
            _FtpWebStream = _FtpWebRequest.GetRequestStream
            ' An empty file reads 0 at once, so no data is written and no progress is shown.
            _ContentLen = _FileStream.Read(_FTPBuffer, 0, _PHYSICAL_BUFF_SIZE)
            While _ContentLen <> 0

                _FtpWebStream.Write(_FTPBuffer, 0, _ContentLen)
                _ContentLen = _FileStream.Read(_FTPBuffer, 0, _PHYSICAL_BUFF_SIZE)
                If ShowTile Then
                    ' Example for a 5000-byte file: after the first chunk round(2048 / 5000 * 100)
                    ' = 41 %, after the second 4096 / 5000 gives 82 %.
                    Frm_ScreenProgessBar.Hien_Tile(Math.Round(_PageCount / _FileInfo.Length * 100, 0) & " %")
                    System.Windows.Forms.Application.DoEvents()

                    _PageCount = _PageCount + _PHYSICAL_BUFF_SIZE
                End If
            End While


            _FtpWebStream.Close()
            _FtpWebStream.Dispose()
            _FileStream.Close()
            _FileStream.Dispose()
        Catch ex As Exception
            ' On failure the local file is closed and the request aborted so its connection is
            ' released before the error is shown.
            If _FileStream IsNot Nothing Then _FileStream.Close()
            If _FtpWebRequest IsNot Nothing Then _FtpWebRequest.Abort()
            MessageBox.Show(ex.Message, "Upload Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            FTP_UploadFile = False

        End Try
    End Function
    ''' <summary>
    ''' Signs an Office file with the certificate for Masothue1 and records the outcome in the INI
    ''' section used by the signing flow. Sign_Error is cleared first; failure in automatic mode
    ''' sets it to "1" and warns. Success sets Sign_OK to "OK". Sign_OK is only ever written on
    ''' success, never cleared here.
    ''' </summary>
    Public Function KySo_File_Excel_Doc_KhachHang(ByVal FilePath As String, ByVal Masothue1 As String) As Boolean
        Dim SKey As String = "ELROREX_HOPDONG_DIENTU"
        Dim sKeyWord As String = "Sign_Error"
        Dim sDefault As String = ""
        ' Clears Sign_Error before signing so its value reflects this attempt.
        Write_Str(SKey, sKeyWord, sDefault, File_Config)

        Dim cert As X509Certificate2

        If Get_KySo_Auto Then
            cert = GetCertificateFromStore_Select(Masothue1, True)
        Else
            cert = GetCertificateFromStore(Masothue1, True)
        End If

        ' The True/False result of SignOfficeDocument alone decides which INI key is written.
        If Not ElroRex_Sign.SignOfficeDocument(FilePath, cert) Then
            If Get_KySo_Auto Then
                SKey = "ELROREX_HOPDONG_DIENTU"
                sKeyWord = "Sign_Error"
                sDefault = "1"
                Write_Str(SKey, sKeyWord, sDefault, File_Config)
                MsgBox("Ký số File không thành công.", MsgBoxStyle.Exclamation, "ElroRex Sign")

            End If
            Return False

        Else
            SKey = "ELROREX_HOPDONG_DIENTU"
            sKeyWord = "Sign_OK"
            sDefault = "OK"
            Write_Str(SKey, sKeyWord, sDefault, File_Config)
            Return True

        End If

    End Function
    ''' <summary>
    ''' Returns the 16-byte MD5 hash of the string's UTF-8 bytes.
    ''' </summary>
    Public Function encryptData(ByVal data As String) As Byte()
        Dim md5 As MD5CryptoServiceProvider = New MD5CryptoServiceProvider
        Dim utf8_encoder As UTF8Encoding = New UTF8Encoding
        Dim md5_hash As Byte() = md5.ComputeHash( _
            utf8_encoder.GetBytes(data))

        Return md5_hash
    End Function
    ''' <summary>
    ''' Turns the hash into 32 lowercase hex characters: BitConverter gives "AB-CD-…", and removing
    ''' dashes and lowering case gives "abcd…".
    ''' </summary>
    Public Function MaHoa_MD5(ByVal data As String) As String
        Dim md5_hash As String = ""
        Dim Password1 As String = ""
        md5_hash = BitConverter.ToString( _
                encryptData((data))).Replace("-", "").ToLower
        Return md5_hash


    End Function
    ''' <summary>
    ''' Accepts a 10-digit tax code or a 14-character one of 10 digits, "-" and 3 digits. The tenth
    ''' digit must equal 10 minus (weighted sum of the first nine mod 11), with weights 31, 29, 23,
    ''' 19, 17, 13, 7, 5, 3. Example: "100000000" sums to 31, 31 mod 11 = 9, so "1000000001" passes.
    ''' When the remainder is 0 no digit can equal 10, so the code fails. TBao only controls the
    ''' warning message.
    ''' </summary>
    Public Function KiemTra_MaSoThue(ByVal ChuoiMST As String, ByVal TBao As Boolean) As Boolean
        Dim bien As String = ChuoiMST
        Dim MST_KiemTra As Boolean = True
        Dim k As Integer
        Dim c As Double
        Dim tong As Double
        ' Any other length jumps to label 2, the failure path.
        If Not (Len(bien) = 10 Or Len(bien) = 14) Then GoTo 2
        If Len(bien) = 14 Then
            bien = Right(ChuoiMST, 3)
            If IsNumeric(bien) = False Then GoTo 2
            ' Position 11 must be the hyphen separating the branch suffix.
            bien = Mid(ChuoiMST, 11, 1)
            If bien = "-" Then
            Else
                GoTo 2
            End If
        End If
        'Phần A------------------------------------------------------
        'B1: Tách số CSTD
        bien = ChuoiMST
        bien = Left(bien, 10)

        ' All of the first ten characters must be digits before CDbl is applied to them.
        If Not bien Like "##########" Then GoTo 2
        'B2: Tính C
        'Biến đếm vị trí 
        tong = 0

        ' Len(bien) - 1 is 9, so only the first nine digits are weighted; the tenth is the check
        ' digit.
        For k = 1 To Len(bien) - 1
            If k = 1 Then tong = tong + CDbl(Mid(bien, k, 1)) * 31
            If k = 2 Then tong = tong + CDbl(Mid(bien, k, 1)) * 29
            If k = 3 Then tong = tong + CDbl(Mid(bien, k, 1)) * 23
            If k = 4 Then tong = tong + CDbl(Mid(bien, k, 1)) * 19
            If k = 5 Then tong = tong + CDbl(Mid(bien, k, 1)) * 17
            If k = 6 Then tong = tong + CDbl(Mid(bien, k, 1)) * 13
            If k = 7 Then tong = tong + CDbl(Mid(bien, k, 1)) * 7
            If k = 8 Then tong = tong + CDbl(Mid(bien, k, 1)) * 5
            If k = 9 Then tong = tong + CDbl(Mid(bien, k, 1)) * 3
        Next k

        c = tong Mod 11

        ' B3: Tính CSKT

        If Not (CDbl(Mid(bien, 10, 1)) = (10 - c)) Then GoTo 2
        ' Skips the failure block so MST_KiemTra stays True.
        GoTo 3
2: MST_KiemTra = False
        If TBao Then MsgBox("Mã số thuế không hợp lệ", MsgBoxStyle.Exclamation, TieuDe_ElroRexPro)
3:
        KiemTra_MaSoThue = MST_KiemTra
    End Function
    ''' <summary>
    ''' Attaches a new numeric-mask editor to the column, using Chuoi as the DevExpress mask string,
    ''' and shows values in the same format. The mouse wheel is turned off so scrolling the grid
    ''' does not change the number in a cell.
    ''' </summary>
    Public Sub ApplyNumericFormat(ByVal column As GridColumn, ByVal Chuoi As String)
        Dim editor As New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        ' The editor is attached before it is set up; it is the same object, so the settings made
        ' afterwards still apply to the column.
        column.ColumnEdit = editor
        editor.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        editor.Mask.EditMask = Chuoi
        editor.Mask.UseMaskAsDisplayFormat = True
        editor.AllowMouseWheel = False
    End Sub
    ''' <summary>
    ''' The regular-expression mask only enforces the layout of two digits, two digits and four
    ''' digits. "99/99/9999" fits it, so day and month ranges are not checked here.
    ''' </summary>
    Public Sub ApplyDateFormat(ByVal column As GridColumn)
        Dim editor As New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        column.ColumnEdit = editor
        editor.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx

        editor.Mask.EditMask = "[0-9]{2}/[0-9]{2}/[0-9]{4}"
        editor.Mask.PlaceHolder = "_"c
        editor.Mask.ShowPlaceHolders = True
        editor.Mask.UseMaskAsDisplayFormat = True
    End Sub
End Module
