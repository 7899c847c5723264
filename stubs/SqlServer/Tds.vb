' Stands in for SQL Server: one client connection speaking TDS 7.4 (PRELOGIN, LOGIN7, SQL batches
' and RPC requests in; LOGINACK, ENVCHANGE, COLMETADATA, ROW, ERROR and DONE tokens out).
Public Class TdsConnection
    Private ReadOnly Client As TcpClient, Net As NetworkStream, Spid As Integer
    Private ReadOnly Buf As New MemoryStream, W As New BinaryWriter(Buf)
    Private PacketSize As Integer = 4096, Sess As Session
    Private Shared ReadOnly Collation As Byte() = {9, 4, &HD0, 0, &H34}   ' SQL_Latin1_General_CP1_CI_AS

    Public Sub New(client As TcpClient, spid As Integer)
        Me.Client = client
        client.NoDelay = True
        Net = client.GetStream()
        Me.Spid = spid
    End Sub

    Public Sub Serve()
        Try
            Do
                Dim type As Byte, msg = Receive(type)
                Select Case type
                    Case &H12   ' PRELOGIN: VERSION, ENCRYPTION (not supported), INSTOPT, MARS (off)
                        B(0, 0, 21, 0, 6, 1, 0, 27, 0, 1, 2, 0, 28, 0, 1, 4, 0, 29, 0, 1, &HFF, 11, 0, 0, 0, 0, 0, 2, 0, 0)
                        Flush()
                    Case &H10
                        If Not Login(msg) Then Exit Do
                    Case &H1    ' SQL batch, after ALL_HEADERS
                        Dim at = BitConverter.ToInt32(msg, 0)
                        Respond(False, Sub(res) Sess.RunBatch(Encoding.Unicode.GetString(msg, at, msg.Length - at), NewArgs(), res))
                    Case &H3
                        Respond(True, Sub(res) Rpc(msg, res))
                    Case &H6    ' attention
                        Done(&HFD, &H20, 0)
                        Flush()
                    Case Else
                        Exit Do
                End Select
            Loop
        Catch ex As EndOfStreamException
        Catch ex As IOException
        Finally
            Sess?.Dispose()
            Client.Close()
        End Try
    End Sub

    Private Function Receive(ByRef type As Byte) As Byte()
        Dim msg As New MemoryStream, head(7) As Byte
        Do
            Net.ReadExactly(head, 0, 8)
            type = head(0)
            Dim body((CInt(head(2)) << 8 Or head(3)) - 9) As Byte
            Net.ReadExactly(body, 0, body.Length)
            msg.Write(body)
        Loop Until (head(1) And 1) = 1
        Return msg.ToArray()
    End Function

    ''' <summary>Sends what the token writers wrote as one response, in packets of the negotiated size.</summary>
    Private Sub Flush()
        Dim data = Buf.ToArray(), output As New MemoryStream, at = 0, id = 1
        Do
            Dim n = Math.Min(PacketSize - 8, data.Length - at), last = at + n = data.Length
            output.Write({4, CByte(If(last, 1, 0)), CByte((n + 8) >> 8), CByte((n + 8) And &HFF), CByte(Spid >> 8), CByte(Spid And &HFF), CByte(id And &HFF), 0})
            output.Write(data, at, n)
            at += n
            id += 1
        Loop Until at = data.Length
        Net.Write(output.ToArray())
        Buf.SetLength(0)
    End Sub

    Private Function Login(m As Byte()) As Boolean
        PacketSize = Math.Clamp(BitConverter.ToInt32(m, 8), 512, 32767)
        Dim text = Function(at As Integer) Encoding.Unicode.GetString(m, BitConverter.ToUInt16(m, at), BitConverter.ToUInt16(m, at + 2) * 2)
        Dim raw = m.Skip(BitConverter.ToUInt16(m, 44)).Take(BitConverter.ToUInt16(m, 46) * 2).Select(
            Function(x)
                Dim y = x Xor &HA5
                Return CByte(((y << 4) Or (y >> 4)) And &HFF)
            End Function).ToArray()
        Dim user = text(40), db = text(68), expected As String = Nothing
        If Not Program.Logins.TryGetValue(user, expected) OrElse expected <> Encoding.Unicode.GetString(raw) Then
            Return Fail(18456, 14, $"Login failed for user '{user}'.")
        End If
        ' An empty database name falls back to the first database given on the command line, where
        ' SQL Server would use the login's default database.
        If db = "" Then db = Session.Databases(0)
        Try
            Sess = New Session(db)
        Catch ex As SqlError
            Return Fail(4060, 11, $"Cannot open database ""{db}"" requested by the login. The login failed.")
        End Try
        EnvChange(1, Sess.Db, "master")
        B(&HE3, 8, 0, 7, 5) : W.Write(Collation) : B(0)
        Dim prog = "Microsoft SQL Server"
        B(&HAD) : W.Write(CUShort(10 + prog.Length * 2)) : B(1, &H74, 0, 0, 4) : BVarchar(prog) : B(11, 0, 0, 0)
        EnvChange(4, PacketSize.ToString(), PacketSize.ToString())
        Done(&HFD, 0, 0)
        Flush()
        Return True
    End Function

    Private Function Fail(number As Integer, cls As Byte, message As String) As Boolean
        ErrorToken(number, cls, message)
        Done(&HFD, 2, 0)
        Flush()
        Return False
    End Function

    ''' <summary>sp_executesql (ProcID 10 or by name) or a stored procedure by name, with its parameters.</summary>
    Private Sub Rpc(m As Byte(), results As List(Of Result))
        Dim r As New BinaryReader(New MemoryStream(m))
        r.ReadBytes(r.ReadInt32() - 4)
        Dim n = r.ReadUInt16()
        ' Other ProcIDs that SQL Server accepts, such as sp_prepare and sp_execute, become the
        ' name ?, which CallProc rejects with error 2812.
        Dim name = If(n = &HFFFF, If(r.ReadUInt16() = 10, "sp_executesql", "?"), Encoding.Unicode.GetString(r.ReadBytes(n * 2)))
        r.ReadUInt16()
        Dim values As New List(Of Object), args = NewArgs()
        ' Reading stops at the first byte of 0x80 or more, so only the first request of a batched
        ' RPC message runs, unlike SQL Server, which runs each one.
        While r.BaseStream.Position < m.Length AndAlso m(CInt(r.BaseStream.Position)) < &H80
            Dim pn = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
            ' The status flags are skipped. OUTPUT parameters are read as inputs and their values
            ' are never sent back, whereas SQL Server returns them in RETURNVALUE tokens.
            r.ReadByte()
            Dim v = ReadValue(r)
            values.Add(v)
            If pn <> "" Then args(pn) = v
        End While
        If name.EndsWith("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            Sess.RunBatch(CStr(values(0)), args, results)
        Else
            Sess.CallProc(name, args, results)
        End If
    End Sub

    ''' <summary>A parameter's TYPE_INFO and value, as what SQLite binds (Nothing for NULL).</summary>
    Private Shared Function ReadValue(r As BinaryReader) As Object
        Dim t = r.ReadByte(), b As Byte()
        Select Case t
            Case &H26, &H68, &H6D, &H6E, &H6F   ' INTN BITN FLTN MONEYN DATETIMN
                r.ReadByte()
                b = r.ReadBytes(r.ReadByte())
                If b.Length = 0 Then Return Nothing
                Select Case t
                    Case &H26 : Return If(b.Length = 1, b(0), If(b.Length = 2, BitConverter.ToInt16(b), If(b.Length = 4, BitConverter.ToInt32(b), BitConverter.ToInt64(b))))
                    Case &H68 : Return If(b(0) = 0, 0, 1)
                    Case &H6D : Return If(b.Length = 4, BitConverter.ToSingle(b), BitConverter.ToDouble(b))
                    Case &H6E : Return If(b.Length = 4, BitConverter.ToInt32(b), CLng(BitConverter.ToInt32(b)) << 32 Or BitConverter.ToUInt32(b, 4)) / 10000.0
                End Select
                ' The 1/300-second ticks become milliseconds (300 ticks / 0.3 = 1000 ms), but the
                ' text below keeps only whole seconds, so the fraction SQL Server would store is
                ' lost.
                Dim d = If(b.Length = 4, New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(b)).AddMinutes(BitConverter.ToUInt16(b, 2)),
                           New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(b)).AddMilliseconds(BitConverter.ToUInt32(b, 4) / 0.3))
                Return d.ToString("yyyy-MM-dd HH:mm:ss")
            Case &H6A, &H6C                     ' DECIMALN NUMERICN
                r.ReadBytes(2)
                Dim scale = r.ReadByte()
                b = r.ReadBytes(r.ReadByte())
                If b.Length = 0 Then Return Nothing
                Dim v = CDbl(New Numerics.BigInteger(b.Skip(1).Append(CByte(0)).ToArray())) / Math.Pow(10, scale)
                Return If(b(0) = 0, -v, v)
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD   ' NVARCHAR NCHAR VARCHAR CHAR VARBINARY BINARY
                Dim max = r.ReadUInt16()
                If t <> &HA5 AndAlso t <> &HAD Then r.ReadBytes(5)
                If max = &HFFFF Then
                    b = ReadPlp(r)
                Else
                    Dim n = r.ReadUInt16()
                    b = If(n = &HFFFF, Nothing, r.ReadBytes(n))
                End If
            Case &H63, &H23, &H22               ' NTEXT TEXT IMAGE
                r.ReadInt32()
                If t <> &H22 Then r.ReadBytes(5)
                Dim n = r.ReadInt32()
                b = If(n < 0, Nothing, r.ReadBytes(n))
            Case Else
                Throw New SqlError(8009, $"Parameter type 0x{t:X2} is not supported here.")
        End Select
        If b Is Nothing Then Return Nothing
        If t = &HE7 OrElse t = &HEF OrElse t = &H63 Then Return Encoding.Unicode.GetString(b)
        Return If(t = &HA7 OrElse t = &HAF OrElse t = &H23, Encoding.Latin1.GetString(b), CObj(b))
    End Function

    Private Shared Function ReadPlp(r As BinaryReader) As Byte()
        If r.ReadUInt64() = UInt64.MaxValue Then Return Nothing
        Dim ms As New MemoryStream
        Do
            Dim n = r.ReadInt32()
            If n = 0 Then Exit Do
            ms.Write(r.ReadBytes(n))
        Loop
        Return ms.ToArray()
    End Function

    ''' <summary>Each statement's result set or row count, then the error if any, then the final DONE.</summary>
    Private Sub Respond(rpc As Boolean, run As Action(Of List(Of Result)))
        Dim results As New List(Of Result), err As Exception = Nothing
        Try
            ' The first exception ends the whole request, while SQL Server goes on to the next
            ' statement after most statement-level errors.
            run(results)
        Catch ex As Exception
            err = ex
        End Try
        For Each r In results
            If r.Database IsNot Nothing Then EnvChange(1, r.Database, "")
            If r.Columns IsNot Nothing Then
                B(&H81) : W.Write(CUShort(r.Columns.Length))
                For Each c In r.Columns     ' every column as nullable NVARCHAR(4000)
                    W.Write(0) : W.Write(1US) : B(&HE7) : W.Write(8000US) : W.Write(Collation) : BVarchar(Left(c, 128))
                Next
                For Each row In r.Rows
                    B(&HD1)
                    For Each v In row
                        If v Is Nothing Then
                            W.Write(&HFFFFUS)
                        Else
                            W.Write(CUShort(v.Length * 2)) : W.Write(Encoding.Unicode.GetBytes(v))
                        End If
                    Next
                Next
            End If
            Done(If(rpc, &HFF, &HFD), If(r.Count >= 0, &H11, 1), r.Count)
        Next
        If err IsNot Nothing Then
            Console.Error.WriteLine(err.Message)
            ' Errors not raised as SqlError, such as SQLite's own, carry number 50000 and SQLite's
            ' message instead of SQL Server's number and text.
            ErrorToken(If(TypeOf err Is SqlError, DirectCast(err, SqlError).Number, 50000), 16, err.Message)
        ElseIf rpc Then
            ' The return status is always 0, whereas SQL Server sends the value the procedure
            ' returned.
            B(&H79) : W.Write(0)
        End If
        Done(If(rpc, &HFE, &HFD), If(err Is Nothing, 0, 2), 0)
        Flush()
    End Sub

    Private Shared Function NewArgs() As Dictionary(Of String, Object)
        Return New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
    End Function

    Private Sub B(ParamArray bytes As Byte())
        W.Write(bytes)
    End Sub

    Private Sub BVarchar(s As String)
        B(CByte(s.Length)) : W.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Private Sub EnvChange(type As Byte, value As String, old As String)
        B(&HE3) : W.Write(CUShort(3 + 2 * (value.Length + old.Length))) : B(type) : BVarchar(value) : BVarchar(old)
    End Sub

    Private Sub Done(token As Byte, status As Integer, count As Long)
        B(token) : W.Write(CUShort(status)) : W.Write(0US) : W.Write(Math.Max(count, 0))
    End Sub

    Private Sub ErrorToken(number As Integer, cls As Byte, message As String)
        Dim server = "TORTETIX"
        B(&HAA) : W.Write(CUShort(14 + 2 * (message.Length + server.Length)))
        W.Write(number) : B(1, cls) : W.Write(CUShort(message.Length)) : W.Write(Encoding.Unicode.GetBytes(message))
        BVarchar(server) : BVarchar("") : W.Write(1)
    End Sub
End Class
