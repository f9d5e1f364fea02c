' The TDS side of the SQL Server stand-in: one Session per client connection, speaking TDS 7.4 as
' System.Data.SqlClient does (MS-TDS): PRELOGIN (answered "encryption not supported"), LOGIN7, SQL batches, RPC calls
' (a stored procedure by name) with NVARCHAR/VARCHAR/INT parameters, attention; it answers with
' LOGINACK, ENVCHANGE, COLMETADATA, ROW, DONE / DONEINPROC / DONEPROC, RETURNSTATUS and ERROR tokens.
Imports System.Globalization
Imports System.IO
Imports System.Net.Sockets
Imports System.Text

''' <summary>
''' Each request is read whole by Receive and dispatched by packet type in Run. Handlers only append
''' tokens through W into the Reply buffer, and Send then splits that buffer into packets and clears
''' it after every message. The exception is a failed login, which sends its own reply before Run
''' closes the connection.
''' </summary>
Public Class Session
    Private ReadOnly Client As TcpClient, Net As NetworkStream
    Private PacketSize As Integer = 4096
    Private Db, LoginDb As String
    Private Reply As New MemoryStream
    Private W As New BinaryWriter(Reply)
    ' SQL_Latin1_General_CP1_CI_AS; text goes out as NVARCHAR, so it only labels the columns.
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Public Sub New(ByVal Client As TcpClient)
        Me.Client = Client
        Net = Client.GetStream()
    End Sub

    Public Sub Run()
        Try
            Do
                Dim Type, Status As Byte
                Dim Data = Receive(Type, Status)
                If Data Is Nothing Then Exit Do
                ' Only the database is reset here, whereas SQL Server, on a reset-connection
                ' request, also clears the rest of the session's state, such as temporary tables
                ' and SET options.
                If (Status And &H8) <> 0 Then Db = LoginDb ' the pool hands the connection on: back to the login's database
                Select Case Type
                    Case &H12 : PreLogin()
                    Case &H10 : If Not Login(Data) Then Exit Do
                    Case &H1 : Batch(Data)
                    Case &H3 : Rpc(Data)
                    Case &H6 : Done(&HFD, &H20, 0, 0) ' attention: acknowledged, nothing is running
                    Case Else : Exit Do
                End Select
                Send()
            Loop
        Catch ex As IOException
        Catch ex As ObjectDisposedException
        Finally
            Client.Close()
        End Try
    End Sub

    ' One message: packets up to the one marked end of message.
    Private Function Receive(ByRef Type As Byte, ByRef Status As Byte) As Byte()
        Dim Message As New MemoryStream
        Status = 0
        Do
            Dim Header = ReadFull(8)
            If Header Is Nothing Then Return Nothing
            Type = Header(0)
            Status = Status Or Header(1)
            Dim Body = ReadFull(Header(2) * 256 + Header(3) - 8)
            If Body Is Nothing Then Return Nothing
            Message.Write(Body, 0, Body.Length)
            If (Header(1) And 1) <> 0 Then Return Message.ToArray()
        Loop
    End Function

    Private Function ReadFull(ByVal Count As Integer) As Byte()
        Dim Buffer(Count - 1) As Byte, Got = 0
        While Got < Count
            Dim N = Net.Read(Buffer, Got, Count - Got)
            If N = 0 Then Return Nothing
            Got += N
        End While
        Return Buffer
    End Function

    ' Sends the reply built so far as tabular-result packets of the agreed size.
    Private Sub Send()
        Dim Data = Reply.ToArray(), At = 0, Id As Byte = 1
        Do
            Dim Size = Math.Min(PacketSize - 8, Data.Length - At)
            Dim Last = At + Size = Data.Length
            Dim Header As Byte() = {&H4, If(Last, CByte(1), CByte(0)), CByte((Size + 8) >> 8), CByte((Size + 8) And &HFF), 0, 0, Id, 0}
            Net.Write(Header, 0, 8)
            Net.Write(Data, At, Size)
            At += Size
            Id = CByte((Id + 1) And &HFF)
            If Last Then Exit Do
        Loop
        Reply = New MemoryStream
        W = New BinaryWriter(Reply)
    End Sub

    Private Sub PreLogin()
        ' VERSION 15.0.2000, ENCRYPTION = not supported, INSTOPT, THREADID (empty), MARS off.
        W.Write(New Byte() {0, 0, 26, 0, 6, 1, 0, 32, 0, 1, 2, 0, 33, 0, 1, 3, 0, 34, 0, 0, 4, 0, 34, 0, 1, &HFF,
                            15, 0, 7, &HD0, 0, 0, 2, 0, 0})
    End Sub

    Private Function Login(ByVal Data As Byte()) As Boolean
        Dim Field = Function(At As Integer) Encoding.Unicode.GetString(Data, BitConverter.ToUInt16(Data, At), BitConverter.ToUInt16(Data, At + 2) * 2)
        Dim User = Field(40), Asked = Field(68)
        ' LOGIN7 hides the password: each byte had its nibbles swapped and was XORed with A5.
        Dim Pwd(BitConverter.ToUInt16(Data, 46) * 2 - 1) As Byte
        For K = 0 To Pwd.Length - 1
            Dim B = Data(BitConverter.ToUInt16(Data, 44) + K) Xor &HA5
            Pwd(K) = CByte(((B << 4) Or (B >> 4)) And &HFF)
        Next
        Try
            Db = Engine.Login(User, Encoding.Unicode.GetString(Pwd), Asked)
        Catch E As TdsError
            ErrorToken(E)
            If E.Number <> 18456 Then ErrorToken(New TdsError(18456, 14, "Login failed for user '" & User & "'."))
            Done(&HFD, &H2, 0, 0)
            Send()
            Return False
        End Try
        LoginDb = Db
        Dim Asks = BitConverter.ToInt32(Data, 8)
        EnvChange(1, Db, "master")
        EnvChange(2, "us_english", "")
        Token(&HE3, Sub(B)
                        B.Write(CByte(7))
                        B.Write(CByte(5))
                        B.Write(Collation)
                        B.Write(CByte(0))
                    End Sub)
        Token(&HAD, Sub(B)
                        B.Write(CByte(1))
                        B.Write(New Byte() {&H74, 0, 0, 4})
                        BText(B, "Microsoft SQL Server")
                        B.Write(New Byte() {15, 0, 7, &HD0})
                    End Sub)
        If Asks >= 512 AndAlso Asks <= 32767 Then PacketSize = Asks
        EnvChange(4, PacketSize.ToString(), "4096")
        Done(&HFD, 0, 0, 0)
        Return True
    End Function

    Private Sub Batch(ByVal Data As Byte())
        Dim Start = BitConverter.ToInt32(Data, 0) ' ALL_HEADERS
        Dim Text = Encoding.Unicode.GetString(Data, Start, Data.Length - Start)
        Try
            Results(Engine.Execute(Text, Db), &HFD)
            Done(&HFD, 0, 0, 0)
        Catch E As TdsError
            ErrorToken(E)
            Done(&HFD, &H2, 0, 0)
        End Try
    End Sub

    Private Sub Rpc(ByVal Data As Byte())
        Dim P = BitConverter.ToInt32(Data, 0) ' ALL_HEADERS
        Dim Name As String, Size = BitConverter.ToUInt16(Data, P)
        If Size = &HFFFF Then
            Name = "#" & BitConverter.ToUInt16(Data, P + 2)
            P += 4
        Else
            Name = Encoding.Unicode.GetString(Data, P + 2, Size * 2)
            P += 2 + Size * 2
        End If
        P += 2 ' option flags
        Dim Names As New List(Of String), Values As New List(Of Object)
        While P < Data.Length AndAlso Data(P) <> &H80 AndAlso Data(P) <> &HFF
            Names.Add(Encoding.Unicode.GetString(Data, P + 1, Data(P) * 2))
            ' The parameter's status byte is skipped, so an output parameter is handled as an
            ' input and never sent back, unlike SQL Server, which returns output parameters as
            ' RETURNVALUE tokens.
            P += 1 + Data(P) * 2 + 1 ' name, status flags
            Values.Add(ReadValue(Data, P))
        End While
        Try
            Dim Args As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
            For K = 0 To Names.Count - 1
                Args(Names(K)) = Values(K)
            Next
            Results(Engine.CallProcedure(Db, Name, Args), &HFF)
            ' The return status written here is always 0, whereas SQL Server sends the value the
            ' procedure returned.
            W.Write(CByte(&H79))
            W.Write(0)
            Done(&HFE, 0, 0, 0)
        Catch E As TdsError
            ErrorToken(E, Name)
            Done(&HFE, &H2, 0, 0)
        End Try
    End Sub

    Private Function ReadValue(ByVal Data As Byte(), ByRef P As Integer) As Object
        Dim Type = Data(P)
        Select Case Type
            Case &HE7, &HA7 ' NVARCHAR, VARCHAR: max length, collation, then the value (PLP when the max is FFFF)
                Dim Max = BitConverter.ToUInt16(Data, P + 1)
                Dim Lcid = BitConverter.ToInt32(Data, P + 3) And &HFFFFF
                P += 8
                Dim Bytes As Byte() = Nothing
                If Max = &HFFFF Then
                    Dim Total = BitConverter.ToUInt64(Data, P)
                    P += 8
                    If Total = ULong.MaxValue Then Return Nothing
                    Dim Parts As New MemoryStream
                    Do
                        Dim Chunk = BitConverter.ToInt32(Data, P)
                        P += 4
                        If Chunk = 0 Then Exit Do
                        Parts.Write(Data, P, Chunk)
                        P += Chunk
                    Loop
                    Bytes = Parts.ToArray()
                Else
                    Dim Length = BitConverter.ToUInt16(Data, P)
                    P += 2
                    If Length = &HFFFF Then Return Nothing
                    Bytes = New Byte(Length - 1) {}
                    Array.Copy(Data, P, Bytes, 0, Length)
                    P += Length
                End If
                If Type = &HE7 Then Return Encoding.Unicode.GetString(Bytes)
                Return Encoding.GetEncoding(CultureInfo.GetCultureInfo(Lcid).TextInfo.ANSICodePage).GetString(Bytes)
            Case &H26 ' INTN
                Dim Length = Data(P + 2)
                P += 3
                Dim Value As Object = Nothing
                Select Case Length
                    Case 1 : Value = CInt(Data(P))
                    Case 2 : Value = CInt(BitConverter.ToInt16(Data, P))
                    Case 4 : Value = BitConverter.ToInt32(Data, P)
                    Case 8 : Value = BitConverter.ToInt64(Data, P)
                End Select
                P += Length
                Return Value
            Case Else
                ' Only NVARCHAR, VARCHAR and INTN parameters are read, while SQL Server accepts
                ' the other parameter types too; any other type throws IOException, which Run
                ' catches before closing the connection.
                Throw New IOException("parameter type " & Hex(Type) & " is not served")
        End Select
    End Function

    ' Each result set as COLMETADATA and ROWs, each statement closed by a DONE of kind DoneToken with its row count.
    Private Sub Results(ByVal List As List(Of Result), ByVal DoneToken As Byte)
        For Each R In List
            If R.Names Is Nothing Then
                Done(DoneToken, If(R.Count < 0, &H1, &H11), 0, Math.Max(R.Count, 0))
                Continue For
            End If
            Dim Kinds(R.Names.Length - 1) As String
            W.Write(CByte(&H81))
            W.Write(CShort(R.Names.Length))
            For C = 0 To R.Names.Length - 1
                Kinds(C) = Kind(R, C)
                W.Write(0) ' user type
                ' Every column is marked nullable, unlike SQL Server, which reports each column's
                ' actual nullability.
                W.Write(CShort(1)) ' nullable
                Select Case Kinds(C)(0)
                    Case "S"c, "M"c
                        W.Write(CByte(&HE7))
                        W.Write(If(Kinds(C) = "M", UShort.MaxValue, CUShort(8000)))
                        W.Write(Collation)
                    Case "I"c, "L"c
                        W.Write(CByte(&H26))
                        W.Write(If(Kinds(C) = "I", CByte(4), CByte(8)))
                    Case "B"c : W.Write(New Byte() {&H68, 1})
                    Case "F"c : W.Write(New Byte() {&H6D, 8})
                    Case "D"c : W.Write(New Byte() {&H6A, 17, 38, CByte(Kinds(C).Substring(1))})
                    Case "T"c : W.Write(CByte(&H28))
                    Case "W"c : W.Write(New Byte() {&H6F, 8})
                End Select
                BText(W, R.Names(C))
            Next
            For Each Row In R.Rows
                W.Write(CByte(&HD1))
                For C = 0 To Row.Length - 1
                    Value(Kinds(C), Row(C))
                Next
            Next
            Done(DoneToken, &H11, &HC1, R.Rows.Count)
        Next
    End Sub

    ' A column's TDS type, from its declared SQL type, else from its values: S nvarchar(4000), M nvarchar(max), I int,
    ' L bigint, B bit, F float, D<scale> decimal, T date, W datetime.
    Private Shared Function Kind(ByVal R As Result, ByVal C As Integer) As String
        Dim T = If(R.Types(C), "").ToLowerInvariant()
        Dim Sample = R.Rows.Select(Function(Row) Row(C)).FirstOrDefault(Function(V) V IsNot Nothing)
        Dim K = "S"
        If T = "" OrElse T = "text" Then
            If TypeOf Sample Is Long OrElse TypeOf Sample Is Integer Then K = "L"
            If TypeOf Sample Is Double Then K = "F"
        ElseIf T = "bit" Then
            K = "B"
        ElseIf T.StartsWith("bigint") Then
            K = "L"
        ElseIf T.Contains("int") Then
            K = "I"
        ElseIf T.StartsWith("datetime") Then
            K = "W"
        ElseIf T = "date" Then
            K = "T"
        ElseIf T.StartsWith("decimal") OrElse T.StartsWith("numeric") Then
            Dim M = RegularExpressions.Regex.Match(T, ",\s*(\d+)")
            K = "D" & If(M.Success, M.Groups(1).Value, "0")
        ElseIf T.StartsWith("float") OrElse T = "real" Then
            K = "F"
        End If
        If K = "S" AndAlso R.Rows.Any(Function(Row) Row(C) IsNot Nothing AndAlso Convert.ToString(Row(C), CultureInfo.InvariantCulture).Length > 4000) Then K = "M"
        Return K
    End Function

    Private Sub Value(ByVal Kind As String, ByVal V As Object)
        Select Case Kind(0)
            Case "S"c
                If V Is Nothing Then
                    W.Write(UShort.MaxValue)
                Else
                    Dim Bytes = Encoding.Unicode.GetBytes(Convert.ToString(V, CultureInfo.InvariantCulture))
                    W.Write(CUShort(Bytes.Length))
                    W.Write(Bytes)
                End If
            Case "M"c ' PLP: total length, one chunk, terminator
                If V Is Nothing Then
                    W.Write(ULong.MaxValue)
                Else
                    Dim Bytes = Encoding.Unicode.GetBytes(Convert.ToString(V, CultureInfo.InvariantCulture))
                    W.Write(CULng(Bytes.Length))
                    If Bytes.Length > 0 Then
                        W.Write(Bytes.Length)
                        W.Write(Bytes)
                    End If
                    W.Write(0)
                End If
            Case Else
                If V Is Nothing Then
                    W.Write(CByte(0))
                    Return
                End If
                Select Case Kind(0)
                    Case "I"c
                        W.Write(CByte(4))
                        W.Write(Convert.ToInt32(V))
                    Case "L"c
                        W.Write(CByte(8))
                        W.Write(Convert.ToInt64(V))
                    Case "B"c
                        W.Write(CByte(1))
                        W.Write(If(Convert.ToBoolean(V), CByte(1), CByte(0)))
                    Case "F"c
                        W.Write(CByte(8))
                        W.Write(Convert.ToDouble(V))
                    Case "D"c ' sign, then the value times 10^scale as a 128-bit integer
                        Dim D = Convert.ToDecimal(V, CultureInfo.InvariantCulture)
                        Dim Bits = Decimal.GetBits(Decimal.Truncate(Math.Abs(D) * CDec(10 ^ CInt(Kind.Substring(1)))))
                        W.Write(CByte(17))
                        W.Write(If(D < 0, CByte(0), CByte(1)))
                        W.Write(Bits(0))
                        W.Write(Bits(1))
                        W.Write(Bits(2))
                        W.Write(0)
                    Case "T"c ' days since 0001-01-01, 3 bytes
                        Dim Days = (ToDate(V) - DateTime.MinValue).Days
                        W.Write(New Byte() {3, CByte(Days And &HFF), CByte((Days >> 8) And &HFF), CByte(Days >> 16)})
                    Case "W"c ' days since 1900-01-01, then 1/300 seconds since midnight
                        Dim D = ToDate(V)
                        W.Write(CByte(8))
                        W.Write((D.Date - New DateTime(1900, 1, 1)).Days)
                        W.Write(CUInt(Math.Round(D.TimeOfDay.TotalMilliseconds * 0.3)))
                End Select
        End Select
    End Sub

    Private Shared Function ToDate(ByVal V As Object) As DateTime
        If TypeOf V Is DateTime Then Return CType(V, DateTime)
        Return DateTime.Parse(Convert.ToString(V, CultureInfo.InvariantCulture), CultureInfo.InvariantCulture)
    End Function

    Private Sub Done(ByVal Token As Byte, ByVal Status As Integer, ByVal Command As Integer, ByVal Count As Long)
        W.Write(Token)
        W.Write(CUShort(Status))
        W.Write(CUShort(Command))
        W.Write(Count)
    End Sub

    Private Sub ErrorToken(ByVal E As TdsError, Optional ByVal Proc As String = "")
        Token(&HAA, Sub(B)
                        B.Write(E.Number)
                        B.Write(CByte(1))
                        B.Write(E.Level)
                        Dim Text = Encoding.Unicode.GetBytes(E.Message)
                        B.Write(CUShort(Text.Length \ 2))
                        B.Write(Text)
                        ' The server name is fixed and the line number written below is always 1,
                        ' whereas SQL Server reports its own instance name and the line the error
                        ' arose on.
                        BText(B, "SqlServer")
                        BText(B, Proc)
                        B.Write(1)
                    End Sub)
    End Sub

    Private Sub EnvChange(ByVal Type As Byte, ByVal NewValue As String, ByVal OldValue As String)
        Token(&HE3, Sub(B)
                        B.Write(Type)
                        BText(B, NewValue)
                        BText(B, OldValue)
                    End Sub)
    End Sub

    ' A token whose data is preceded by its length.
    Private Sub Token(ByVal Type As Byte, ByVal Body As Action(Of BinaryWriter))
        Dim Data As New MemoryStream
        Body(New BinaryWriter(Data))
        W.Write(Type)
        W.Write(CUShort(Data.Length))
        W.Write(Data.ToArray())
    End Sub

    ' B_VARCHAR: length in characters (one byte), then UCS-2.
    Private Shared Sub BText(ByVal B As BinaryWriter, ByVal S As String)
        B.Write(CByte(S.Length))
        B.Write(Encoding.Unicode.GetBytes(S))
    End Sub
End Class
