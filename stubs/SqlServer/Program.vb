' Stand-in for Microsoft SQL Server: a tiny TDS 7.4 server for tests.
' Usage: SqlServer PORT DBFILE. Listens on 127.0.0.1:PORT, answers PRELOGIN (no encryption) and
' LOGIN7 (any SQL login), and runs every SQL batch on the SQLite database DBFILE (created if missing),
' sending back the real results, row counts and errors. One thread per connection.
Module Program
    Private dbFile As String

    Sub Main(args As String())
        If args.Length <> 2 Then
            Console.Error.WriteLine("usage: SqlServer PORT DBFILE")
            Environment.Exit(2)
        End If
        dbFile = Path.GetFullPath(args(1))
        Dim listener As New TcpListener(IPAddress.Loopback, Integer.Parse(args(0)))
        listener.Start()
        Console.WriteLine($"SQL Server stand-in listening on 127.0.0.1:{args(0)}, database {dbFile}")
        Do
            Dim worker As New Thread(AddressOf Serve) With {.IsBackground = True}
            worker.Start(listener.AcceptTcpClient())
        Loop
    End Sub

    ' Serves one client connection: reads TDS messages and answers each of them.
    Sub Serve(state As Object)
        Dim packetSize = 4096
        Dim connectionString = New SqliteConnectionStringBuilder With {.DataSource = dbFile, .Pooling = False}.ToString()
        Try
            Using client = DirectCast(state, TcpClient), db As New SqliteConnection(connectionString)
                db.Open()
                Dim stream = client.GetStream()
                Do
                    Dim type As Byte
                    Dim msg = ReadMessage(stream, type)
                    Select Case type
                        Case &H12 ' PRELOGIN
                            Send(stream, PreLogin(), packetSize)
                        Case &H10 ' LOGIN7
                            Dim response = Login(msg, packetSize)
                            Send(stream, response, 4096)
                        Case &H1 ' SQL batch
                            Send(stream, Tds.Batch(msg, db), packetSize)
                        Case &H6 ' attention
                            Dim w As New TokenWriter()
                            w.Done(&H20, 0, 0)
                            Send(stream, w.ToArray(), packetSize)
                        Case Else
                            Console.Error.WriteLine($"unsupported packet type 0x{type:X2}; closing connection")
                            Exit Do
                    End Select
                Loop
            End Using
        Catch ex As EndOfStreamException
            ' the client closed the connection
        Catch ex As Exception
            Console.Error.WriteLine($"connection ended: {ex.Message}")
        End Try
    End Sub

    ' Reads one TDS message (one or more packets up to the one with status EOM); returns its payload.
    Function ReadMessage(stream As Stream, ByRef type As Byte) As Byte()
        Dim body As New MemoryStream()
        Dim header(7) As Byte
        Do
            stream.ReadExactly(header)
            type = header(0)
            Dim payload(header(2) * 256 + header(3) - 9) As Byte
            stream.ReadExactly(payload)
            body.Write(payload, 0, payload.Length)
        Loop Until (header(1) And 1) = 1
        Return body.ToArray()
    End Function

    ' Sends a tabular-result message (type 0x04), split into packets of at most packetSize bytes.
    Sub Send(stream As Stream, data As Byte(), packetSize As Integer)
        Dim pos = 0, id = 1, last = False
        Do
            Dim n = Math.Min(packetSize - 8, data.Length - pos)
            last = (pos + n = data.Length)
            Dim packet(n + 7) As Byte
            packet(0) = 4
            packet(1) = If(last, 1, 0)
            packet(2) = (n + 8) >> 8
            packet(3) = (n + 8) And 255
            packet(6) = id And 255
            Array.Copy(data, pos, packet, 8, n)
            stream.Write(packet, 0, packet.Length)
            pos += n
            id += 1
        Loop Until last
        stream.Flush()
    End Sub

    ' PRELOGIN response: VERSION, ENCRYPTION (not supported), INSTOPT, THREADID, MARS (off), terminator.
    Function PreLogin() As Byte()
        Dim options = {New Byte() {15, 0, 7, 208, 0, 0}, New Byte() {2}, New Byte() {0},
                       BitConverter.GetBytes(Environment.CurrentManagedThreadId), New Byte() {0}}
        Dim w As New TokenWriter()
        Dim offset = options.Length * 5 + 1
        For i = 0 To options.Length - 1
            w.Write(CByte(i))
            w.BigEndian16(offset)
            w.BigEndian16(options(i).Length)
            offset += options(i).Length
        Next
        w.Write(CByte(&HFF))
        For Each o In options
            w.Write(o)
        Next
        Return w.ToArray()
    End Function

    ' LOGIN7 response: takes the requested packet size and database; ENVCHANGEs, LOGINACK, DONE.
    Function Login(msg As Byte(), ByRef packetSize As Integer) As Byte()
        Dim requested = BitConverter.ToInt32(msg, 8)
        packetSize = If(requested >= 512 AndAlso requested <= 32767, requested, 4096)
        Dim dbOffset = BitConverter.ToUInt16(msg, 68), dbLength = BitConverter.ToUInt16(msg, 70)
        Dim database = If(dbLength > 0, Encoding.Unicode.GetString(msg, dbOffset, dbLength * 2), "master")
        Dim w As New TokenWriter()
        w.EnvChange(1, database, "master")
        w.EnvChange(4, packetSize.ToString(), "4096")
        w.Write(CByte(&HE3)) ' ENVCHANGE SQL collation: new value 5 bytes, old value empty
        w.Write(CUShort(8))
        w.Write(CByte(7))
        w.Write(CByte(5))
        w.Write(TokenWriter.Collation)
        w.Write(CByte(0))
        Dim program = "Microsoft SQL Server"
        w.Write(CByte(&HAD)) ' LOGINACK: interface, TDS version, program name, program version
        w.Write(CUShort(10 + program.Length * 2))
        w.Write(CByte(1))
        w.Write(New Byte() {&H74, 0, 0, 4})
        w.BVarChar(program)
        w.Write(New Byte() {15, 0, 7, 208})
        w.Done(0, 0, 0)
        Return w.ToArray()
    End Function
End Module
