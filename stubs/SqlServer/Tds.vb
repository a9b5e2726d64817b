' Stand-in for Microsoft SQL Server: runs a SQL batch on SQLite and encodes the outcome as TDS tokens.
' Result sets become COLMETADATA + ROW tokens (INTEGER as bigint, REAL as float, anything else as
' nvarchar(4000)) followed by DONE with the row count; SQLite errors become ERROR + DONE(error).
Module Tds
    Const BigInt = 0, Float = 1, NVarChar = 2

    Function Batch(msg As Byte(), db As SqliteConnection) As Byte()
        Dim headersLength = BitConverter.ToInt32(msg, 0) ' skip ALL_HEADERS
        Dim sql = Encoding.Unicode.GetString(msg, headersLength, msg.Length - headersLength)
        Dim w As New TokenWriter()
        Try
            Dim before = TotalChanges(db), affected As Long = -1
            Using command = db.CreateCommand()
                command.CommandText = sql
                Using reader = command.ExecuteReader()
                    Do
                        If reader.FieldCount > 0 Then WriteResult(w, reader)
                    Loop While reader.NextResult()
                    affected = reader.RecordsAffected
                End Using
            End Using
            ' rows changed by this batch (SQLite's changes() would also count its DDL statements)
            If affected >= 0 Then affected = TotalChanges(db) - before
            w.Done(If(affected >= 0, &H10, 0), 0, Math.Max(affected, 0))
        Catch ex As Exception
            w.ErrorToken(ex.Message)
            w.Done(2, 0, 0)
        End Try
        Return w.ToArray()
    End Function

    ' Writes one result set: COLMETADATA, one ROW per row, DONE (more, count) with the row count.
    Sub WriteResult(w As TokenWriter, reader As SqliteDataReader)
        Dim n = reader.FieldCount
        Dim kinds(n - 1) As Integer
        For i = 0 To n - 1 ' declared type, or (where none) the first row's value type
            kinds(i) = KindOf(TypeName(reader, i))
        Next
        Dim rows As New List(Of Object())
        While reader.Read()
            Dim row(n - 1) As Object
            reader.GetValues(row)
            rows.Add(row)
            For i = 0 To n - 1 ' a value that does not fit makes the column wider: bigint -> float -> nvarchar
                Dim v = row(i)
                If kinds(i) = BigInt AndAlso Not (TypeOf v Is Long OrElse v Is DBNull.Value) Then kinds(i) = If(TypeOf v Is Double, Float, NVarChar)
                If kinds(i) = Float AndAlso Not (TypeOf v Is Long OrElse TypeOf v Is Double OrElse v Is DBNull.Value) Then kinds(i) = NVarChar
            Next
        End While

        w.Write(CByte(&H81))
        w.Write(CUShort(n))
        For i = 0 To n - 1
            w.Write(0UI) ' user type
            w.Write(CUShort(1)) ' flags: nullable
            Select Case kinds(i)
                Case BigInt : w.Write(New Byte() {&H26, 8})
                Case Float : w.Write(New Byte() {&H6D, 8})
                Case Else
                    w.Write(CByte(&HE7))
                    w.Write(CUShort(8000))
                    w.Write(TokenWriter.Collation)
            End Select
            w.BVarChar(Left(reader.GetName(i), 128))
        Next

        For Each row In rows
            w.Write(CByte(&HD1))
            For i = 0 To n - 1
                Dim v = row(i)
                If v Is DBNull.Value Then
                    If kinds(i) = NVarChar Then w.Write(&HFFFFUS) Else w.Write(CByte(0))
                ElseIf kinds(i) = BigInt Then
                    w.Write(CByte(8))
                    w.Write(CLng(v))
                ElseIf kinds(i) = Float Then
                    w.Write(CByte(8))
                    w.Write(CDbl(v))
                Else
                    Dim text = If(TypeOf v Is Byte(), Convert.ToHexString(DirectCast(v, Byte())), Convert.ToString(v, CultureInfo.InvariantCulture))
                    Dim bytes = Encoding.Unicode.GetBytes(Left(text, 4000))
                    w.Write(CUShort(bytes.Length))
                    w.Write(bytes)
                End If
            Next
        Next
        w.Done(&H11, &HC1, rows.Count)
    End Sub

    Function TotalChanges(db As SqliteConnection) As Long
        Using command = db.CreateCommand()
            command.CommandText = "SELECT total_changes()"
            Return CLng(command.ExecuteScalar())
        End Using
    End Function

    Function TypeName(reader As SqliteDataReader, i As Integer) As String
        Try
            Return reader.GetDataTypeName(i)
        Catch ex As InvalidOperationException ' no declared type and no row
            Return "TEXT"
        End Try
    End Function

    ' SQLite's type affinity rules, reduced to the three TDS types used here.
    Function KindOf(typeName As String) As Integer
        Dim t = typeName.ToUpperInvariant()
        If t.Contains("INT") Then Return BigInt
        If t.Contains("REAL") OrElse t.Contains("FLOA") OrElse t.Contains("DOUB") Then Return Float
        Return NVarChar
    End Function
End Module

' Little-endian writer for TDS token streams.
Class TokenWriter
    Inherits BinaryWriter

    ' SQL_Latin1_General_CP1_CI_AS
    Public Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Sub New()
        MyBase.New(New MemoryStream())
    End Sub

    Function ToArray() As Byte()
        Flush()
        Return DirectCast(BaseStream, MemoryStream).ToArray()
    End Function

    Sub BigEndian16(value As Integer)
        Write(CByte(value >> 8))
        Write(CByte(value And 255))
    End Sub

    Sub BVarChar(s As String) ' byte length in characters, then UTF-16LE
        Write(CByte(s.Length))
        Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Sub EnvChange(type As Byte, newValue As String, oldValue As String)
        Write(CByte(&HE3))
        Write(CUShort(3 + 2 * (newValue.Length + oldValue.Length)))
        Write(type)
        BVarChar(newValue)
        BVarChar(oldValue)
    End Sub

    Sub Done(status As Integer, command As Integer, count As Long)
        Write(CByte(&HFD))
        Write(CUShort(status))
        Write(CUShort(command))
        Write(count)
    End Sub

    Sub ErrorToken(message As String)
        message = Left(message, 4000)
        Dim server = Left(Environment.MachineName, 128)
        Write(CByte(&HAA))
        Write(CUShort(4 + 1 + 1 + 2 + message.Length * 2 + 1 + server.Length * 2 + 1 + 4))
        Write(50000) ' number
        Write(CByte(1)) ' state
        Write(CByte(16)) ' class
        Write(CUShort(message.Length))
        Write(Encoding.Unicode.GetBytes(message))
        BVarChar(server)
        BVarChar("") ' procedure
        Write(1) ' line
    End Sub
End Class
