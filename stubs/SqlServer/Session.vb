' Part of the SQL Server stand-in: one client connection, handed on to one PostgreSQL connection.
Imports System.IO
Imports System.Net.Sockets
Imports System.Text
Imports Npgsql

Public Class Session
    Private ReadOnly Client As TcpClient
    Private Stream As NetworkStream
    Private PacketSize As Integer = 4096
    Private Pg As NpgsqlConnection
    Private Tx As NpgsqlTransaction
    Private TxId As Long = 0

    Private Class Param
        Public Name As String
        Public Output As Boolean
        Public Value As Object
    End Class

    ''' <summary>A NULL parameter keeps the kind SqlClient declared for it.</summary>
    Private Class TypedNull
        Public ReadOnly Kind As NpgsqlTypes.NpgsqlDbType
        Public Sub New(ByVal kind As NpgsqlTypes.NpgsqlDbType)
            Me.Kind = kind
        End Sub
    End Class

    Public Sub New(ByVal c As TcpClient)
        Client = c
    End Sub

    Public Sub Run()
        Try
            Stream = Client.GetStream()
            Do
                Dim type, status As Byte
                Dim msg As Byte() = ReadMessage(Stream, type, status)
                If msg Is Nothing Then Exit Do
                ' A pooled connection reused by the client is reset first: an open transaction
                ' is rolled back, as SQL Server does.
                If (status And &H8) <> 0 AndAlso Tx IsNot Nothing Then
                    Tx.Rollback()
                    Tx = Nothing
                End If
                ' Apart from that rollback, the reset flag leaves the PostgreSQL session as it is,
                ' where SQL Server's connection reset also clears session state such as temporary
                ' tables and settings.
                Select Case type
                    Case PreLogin : SendPreLogin()
                    Case Tds.Login7 : DoLogin(msg)
                    Case Tds.Batch : Respond(Sub(w) DoBatch(w, msg))
                    Case Tds.Rpc : Respond(Sub(w) DoRpc(w, msg))
                    Case Tds.TransactionManager : Respond(Sub(w) DoTransaction(w, msg))
                    Case Tds.Attention : Respond(Sub(w) Done(w, &HFD, &H20, 0))
                End Select
            Loop
        Catch ex As IOException
        Catch ex As Exception
            Console.Error.WriteLine(ex.ToString)
        Finally
            If Pg IsNot Nothing Then Pg.Dispose()
            Client.Close()
        End Try
    End Sub

    Private Sub Respond(ByVal work As Action(Of BinaryWriter))
        Dim body As New MemoryStream
        Dim w As New BinaryWriter(body, Encoding.Unicode)
        Try
            work(w)
        Catch ex As Exception
            If Not TypeOf ex Is PostgresException Then Console.Error.WriteLine(ex.ToString)
            body.SetLength(0)
            ErrorToken(w, If(TypeOf ex Is PostgresException, CType(ex, PostgresException).MessageText, ex.Message))
            Done(w, &HFD, &H2, 0)
        End Try
        WriteMessage(Stream, TabularResult, body.ToArray(), PacketSize)
    End Sub

    Private Sub SendPreLogin()
        Dim options As Byte()() = {New Byte() {14, 0, 0, 0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {}, New Byte() {0}}
        Dim body As New MemoryStream
        Dim offset As Integer = options.Length * 5 + 1
        For i As Integer = 0 To options.Length - 1
            body.WriteByte(CByte(i))
            body.WriteByte(CByte(offset >> 8)) : body.WriteByte(CByte(offset And 255))
            body.WriteByte(0) : body.WriteByte(CByte(options(i).Length))
            offset += options(i).Length
        Next
        body.WriteByte(&HFF)
        For Each o As Byte() In options
            body.Write(o, 0, o.Length)
        Next
        WriteMessage(Stream, TabularResult, body.ToArray(), PacketSize)
    End Sub

    Private Function LoginString(ByVal msg As Byte(), ByVal at As Integer) As String
        Dim offset As Integer = BitConverter.ToUInt16(msg, at)
        Dim length As Integer = BitConverter.ToUInt16(msg, at + 2)
        Return Encoding.Unicode.GetString(msg, offset, length * 2)
    End Function

    Private Sub DoLogin(ByVal msg As Byte())
        ' Only the database name and packet size are read from the login; the client's user name
        ' and password are not checked, and PostgreSQL is reached with the credentials in PgBase,
        ' whereas SQL Server authenticates the login.
        Dim database As String = LoginString(msg, 68)
        PacketSize = Math.Max(512, Math.Min(32767, BitConverter.ToInt32(msg, 8)))
        Dim body As New MemoryStream
        Dim w As New BinaryWriter(body, Encoding.Unicode)
        Try
            Pg = New NpgsqlConnection(Program.PgBase & ";Database=" & database.ToLowerInvariant())
            Pg.Open()
            EnvChange(w, 1, UnicodeB(database), UnicodeB("master"))
            EnvChange(w, 7, Collation, New Byte() {})
            EnvChange(w, 4, UnicodeB(PacketSize.ToString), UnicodeB("4096"))
            Dim ack As New MemoryStream
            Dim a As New BinaryWriter(ack, Encoding.Unicode)
            a.Write(CByte(1))
            a.Write(New Byte() {&H74, 0, 0, 4})
            BVarChar(a, "Microsoft SQL Server")
            a.Write(New Byte() {14, 0, 0, 0})
            w.Write(CByte(&HAD))
            w.Write(CUShort(ack.Length))
            w.Write(ack.ToArray())
            Done(w, &HFD, 0, 0)
        Catch ex As Exception
            body.SetLength(0)
            ErrorToken(w, "Login failed: " & ex.Message)
            Done(w, &HFD, 2, 0)
        End Try
        WriteMessage(Stream, TabularResult, body.ToArray(), PacketSize)
    End Sub

    Private Shared Function UnicodeB(ByVal s As String) As Byte()
        Return Encoding.Unicode.GetBytes(s)
    End Function

    Private Shared Function SkipHeaders(ByVal msg As Byte()) As Integer
        Return BitConverter.ToInt32(msg, 0)
    End Function

    Private Sub DoBatch(ByVal w As BinaryWriter, ByVal msg As Byte())
        Dim start As Integer = SkipHeaders(msg)
        Dim sql As String = Encoding.Unicode.GetString(msg, start, msg.Length - start)
        Execute(w, sql, New List(Of Param))
    End Sub

    Private Sub DoTransaction(ByVal w As BinaryWriter, ByVal msg As Byte())
        Dim pos As Integer = SkipHeaders(msg)
        Dim request As Integer = BitConverter.ToUInt16(msg, pos)
        Dim descriptor As Byte() = BitConverter.GetBytes(TxId)
        ' Request codes other than the three handled here change nothing and still get a plain
        ' done reply, whereas SQL Server carries out each request it supports.
        Select Case request
            Case 5
                Tx = Pg.BeginTransaction()
                TxId += 1
                EnvChange(w, 8, BitConverter.GetBytes(TxId), New Byte() {})
            Case 7
                Tx.Commit()
                Tx = Nothing
                EnvChange(w, 9, New Byte() {}, descriptor)
            Case 8
                If Tx IsNot Nothing Then Tx.Rollback()
                Tx = Nothing
                EnvChange(w, 10, New Byte() {}, descriptor)
        End Select
        Done(w, &HFD, 0, 0)
    End Sub

    Private Sub DoRpc(ByVal w As BinaryWriter, ByVal msg As Byte())
        Dim pos As Integer = SkipHeaders(msg)
        Dim r As New BinaryReader(New MemoryStream(msg, pos, msg.Length - pos), Encoding.Unicode)
        Dim nameLength As Integer = r.ReadUInt16()
        Dim procName As String
        If nameLength = &HFFFF Then
            ' A procedure sent by id becomes "?" for any id but the one mapped, and the call then
            ' fails as an unknown procedure, whereas SQL Server runs its other built-in procedures
            ' too.
            procName = If(r.ReadUInt16() = 10, "sp_executesql", "?")
        Else
            procName = Encoding.Unicode.GetString(r.ReadBytes(nameLength * 2))
        End If
        r.ReadUInt16()
        Dim params As New List(Of Param)
        While r.BaseStream.Position < r.BaseStream.Length
            Dim p As New Param
            p.Name = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
            p.Output = (r.ReadByte() And 1) = 1
            p.Value = ReadParamValue(r)
            params.Add(p)
        End While
        If procName.ToLowerInvariant().Trim("[]".ToCharArray()) = "sp_executesql" Then
            Dim sql As String = CStr(params(0).Value)
            ' The second sp_executesql argument, the parameter declarations, is skipped, so
            ' parameters are typed from their sent values rather than the declared types SQL
            ' Server applies.
            Execute(w, sql, params.Skip(2).ToList())
        Else
            CallProcedure(w, procName.Trim("[]".ToCharArray()), params)
        End If
    End Sub

    ''' <summary>Reads a parameter's TYPE_INFO and value, as SqlClient sends them.</summary>
    Private Function ReadParamValue(ByVal r As BinaryReader) As Object
        Dim type As Byte = r.ReadByte()
        Select Case type
            Case &H26, &H68, &H6D, &H6F, &H6E, &H24
                r.ReadByte()
                Dim len As Integer = r.ReadByte()
                If len = 0 Then Return DBNull.Value
                Dim b As Byte() = r.ReadBytes(len)
                Select Case type
                    Case &H26 : Return If(len = 1, CLng(b(0)), If(len = 2, CLng(BitConverter.ToInt16(b, 0)), If(len = 4, CLng(BitConverter.ToInt32(b, 0)), BitConverter.ToInt64(b, 0))))
                    Case &H68 : Return b(0) <> 0
                    Case &H6D : Return If(len = 4, CDbl(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
                    Case &H6F
                        If len = 4 Then Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2))
                        Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(Math.Round(BitConverter.ToInt32(b, 4) / 0.3))
                    Case &H6E : Return If(len = 4, BitConverter.ToInt32(b, 0) / 10000D, ((CLng(BitConverter.ToInt32(b, 0)) << 32) Or BitConverter.ToUInt32(b, 4)) / 10000D)
                    Case Else : Return New Guid(b).ToString()
                End Select
            Case &H6A, &H6C
                r.ReadByte() : r.ReadByte()
                Dim scale As Integer = r.ReadByte()
                Dim len As Integer = r.ReadByte()
                If len = 0 Then Return DBNull.Value
                Dim sign As Byte = r.ReadByte()
                Dim m As New Numerics.BigInteger(r.ReadBytes(len - 1).Concat(New Byte() {0}).ToArray())
                Dim d As Decimal = CDec(m.ToString()) / CDec(Math.Pow(10, scale))
                Return If(sign = 0, -d, d)
            Case &H28
                Dim len As Integer = r.ReadByte()
                If len = 0 Then Return DBNull.Value
                Dim b As Byte() = r.ReadBytes(3)
                Return New DateTime(1, 1, 1).AddDays(b(0) Or (b(1) << 8) Or (b(2) << 16))
            Case &H2A
                Dim scale As Integer = r.ReadByte()
                Dim len As Integer = r.ReadByte()
                If len = 0 Then Return DBNull.Value
                Dim b As Byte() = r.ReadBytes(len)
                Dim timeLen As Integer = len - 3
                Dim ticks As Long = 0
                For i As Integer = timeLen - 1 To 0 Step -1
                    ticks = ticks * 256 + b(i)
                Next
                Dim days As Integer = b(timeLen) Or (b(timeLen + 1) << 8) Or (b(timeLen + 2) << 16)
                Return New DateTime(1, 1, 1).AddDays(days).AddTicks(ticks * CLng(Math.Pow(10, 7 - scale)))
            Case &HA7, &HAF, &HE7, &HEF, &HA5, &HAD
                Dim maxLen As Integer = r.ReadUInt16()
                Dim isText As Boolean = type <> &HA5 AndAlso type <> &HAD
                If isText Then r.ReadBytes(5)
                Dim bytes As Byte()
                Dim nullOfKind As New TypedNull(If(isText, NpgsqlTypes.NpgsqlDbType.Text, NpgsqlTypes.NpgsqlDbType.Bytea))
                If maxLen = &HFFFF Then
                    Dim total As ULong = r.ReadUInt64()
                    If total = ULong.MaxValue Then Return nullOfKind
                    Dim ms As New MemoryStream
                    Do
                        Dim chunk As Integer = r.ReadInt32()
                        If chunk = 0 Then Exit Do
                        ms.Write(r.ReadBytes(chunk), 0, chunk)
                    Loop
                    bytes = ms.ToArray()
                Else
                    Dim len As Integer = r.ReadUInt16()
                    If len = &HFFFF Then Return nullOfKind
                    bytes = r.ReadBytes(len)
                End If
                If Not isText Then Return bytes
                Return If(type = &HE7 OrElse type = &HEF, Encoding.Unicode.GetString(bytes), Encoding.GetEncoding(874).GetString(bytes))
            Case &H22, &H23, &H63
                r.ReadInt32()
                If type <> &H22 Then r.ReadBytes(5)
                Dim len As Integer = r.ReadInt32()
                If len = -1 Then Return New TypedNull(If(type = &H22, NpgsqlTypes.NpgsqlDbType.Bytea, NpgsqlTypes.NpgsqlDbType.Text))
                Dim bytes As Byte() = r.ReadBytes(len)
                If type = &H22 Then Return bytes
                Return If(type = &H63, Encoding.Unicode.GetString(bytes), Encoding.GetEncoding(874).GetString(bytes))
            Case &H30 : Return CLng(r.ReadByte())
            Case &H34 : Return CLng(r.ReadInt16())
            Case &H38 : Return CLng(r.ReadInt32())
            Case &H7F : Return r.ReadInt64()
            Case &H3E : Return r.ReadDouble()
            Case &H32 : Return r.ReadByte() <> 0
            Case Else
                ' A parameter of any type not listed fails the whole request here, though SQL
                ' Server accepts it.
                Throw New NotSupportedException("Parameter type 0x" & type.ToString("X2") & " is not handled by the stand-in.")
        End Select
    End Function

    Private Shared Sub AddParameters(ByVal cmd As NpgsqlCommand, ByVal params As IEnumerable(Of Param))
        For Each p As Param In params
            Dim name As String = p.Name.TrimStart("@"c)
            If cmd.Parameters.Contains(name) Then Continue For
            Dim value As Object = p.Value
            If TypeOf value Is Long AndAlso CLng(value) >= Integer.MinValue AndAlso CLng(value) <= Integer.MaxValue Then value = CInt(value)
            Dim np As NpgsqlParameter
            If TypeOf value Is TypedNull Then
                np = New NpgsqlParameter(name, CType(value, TypedNull).Kind) With {.Value = DBNull.Value}
            Else
                np = New NpgsqlParameter(name, value)
            End If
            If TypeOf value Is String Then np.NpgsqlDbType = NpgsqlTypes.NpgsqlDbType.Text
            If TypeOf value Is DateTime Then np.NpgsqlDbType = NpgsqlTypes.NpgsqlDbType.Timestamp
            cmd.Parameters.Add(np)
        Next
    End Sub

    Private Sub Execute(ByVal w As BinaryWriter, ByVal sql As String, ByVal params As List(Of Param))
        Dim pgSql As String = Rewrite.ToPostgres(sql)
        Using cmd As New NpgsqlCommand(pgSql, Pg)
            AddParameters(cmd, params)
            Using reader As NpgsqlDataReader = cmd.ExecuteReader()
                SendResults(w, reader, sql)
            End Using
        End Using
    End Sub

    Private Sub SendResults(ByVal w As BinaryWriter, ByVal reader As NpgsqlDataReader, ByVal originalSql As String)
        Do
            If reader.FieldCount > 0 Then
                Dim rows As New List(Of Object())
                While reader.Read()
                    Dim values(reader.FieldCount - 1) As Object
                    reader.GetValues(values)
                    rows.Add(values)
                End While
                SendRowSet(w, reader, rows, originalSql)
                Done(w, &HFD, &H11, rows.Count)
            End If
        Loop While reader.NextResult()
        Done(w, &HFD, &H10, Math.Max(0, reader.RecordsAffected))
    End Sub

    Private Sub SendRowSet(ByVal w As BinaryWriter, ByVal reader As NpgsqlDataReader, ByVal rows As List(Of Object()), ByVal originalSql As String)
        Dim n As Integer = reader.FieldCount
        Dim types(n - 1) As Type
        Dim scales(n - 1) As Integer
        For i As Integer = 0 To n - 1
            types(i) = reader.GetFieldType(i)
            If types(i) Is GetType(Decimal) Then
                ' A decimal column's scale is the largest scale among its values, or 2 when it has
                ' none, whereas SQL Server sends the column's declared precision and scale.
                scales(i) = rows.Where(Function(r) TypeOf r(i) Is Decimal).Select(Function(r) CInt((Decimal.GetBits(CDec(r(i)))(3) >> 16) And 255)).DefaultIfEmpty(2).Max()
            End If
        Next
        w.Write(CByte(&H81))
        w.Write(CUShort(n))
        For i As Integer = 0 To n - 1
            w.Write(0)
            w.Write(CUShort(1))
            WriteTypeInfo(w, types(i), scales(i))
            ' The column name takes its spelling from the query text, or upper case when absent,
            ' whereas SQL Server reports the name as defined or aliased.
            BVarChar(w, Rewrite.Spelling(reader.GetName(i), originalSql))
        Next
        For Each row As Object() In rows
            w.Write(CByte(&HD1))
            For i As Integer = 0 To n - 1
                WriteValue(w, types(i), scales(i), row(i))
            Next
        Next
    End Sub

    ''' <summary>Calls the function of the procedure's name; Output parameters come back from its OUT arguments.</summary>
    Private Sub CallProcedure(ByVal w As BinaryWriter, ByVal procName As String, ByVal params As List(Of Param))
        Dim fn As String = procName.ToLowerInvariant()
        Dim inputs As List(Of Param) = params.Where(Function(p) Not p.Output).ToList()
        Dim outputs As List(Of Param) = params.Where(Function(p) p.Output).ToList()
        ' Each argument is cast to the type the function declares, as SQL Server converts a
        ' parameter to the procedure's declared type.
        Dim declared As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Using info As New NpgsqlCommand("select p.parameter_name, p.data_type from information_schema.parameters p " &
                                        "join information_schema.routines r on r.specific_name = p.specific_name " &
                                        "where r.routine_name = @n and p.parameter_mode = 'IN'", Pg)
            info.Parameters.AddWithValue("n", fn)
            Using r As NpgsqlDataReader = info.ExecuteReader()
                While r.Read()
                    If Not r.IsDBNull(0) Then declared(r.GetString(0)) = r.GetString(1)
                End While
            End Using
        End Using
        Dim args As String = String.Join(", ", inputs.Select(Function(p)
                                                                  Dim name As String = p.Name.TrimStart("@"c)
                                                                  Dim cast As String = If(declared.ContainsKey(name), "::" & declared(name), "")
                                                                  Return name.ToLowerInvariant() & " => @" & name & cast
                                                              End Function))
        Dim returnsVoid As Boolean
        Using check As New NpgsqlCommand("select p.prorettype = 'void'::regtype from pg_proc p where p.proname = @n limit 1", Pg)
            check.Parameters.AddWithValue("n", fn)
            Dim result As Object = check.ExecuteScalar()
            If result Is Nothing Then Throw New Exception("Could not find stored procedure '" & procName & "'.")
            returnsVoid = CBool(result)
        End Using
        Using cmd As New NpgsqlCommand("select * from " & fn & "(" & args & ")", Pg)
            AddParameters(cmd, inputs)
            Using reader As NpgsqlDataReader = cmd.ExecuteReader()
                If outputs.Count > 0 Then
                    Dim values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
                    If reader.Read() Then
                        For i As Integer = 0 To reader.FieldCount - 1
                            values(reader.GetName(i)) = reader.GetValue(i)
                        Next
                    End If
                    reader.Close()
                    Dim ordinal As Integer = 0
                    For Each p As Param In params
                        If p.Output Then
                            Dim v As Object = Nothing
                            values.TryGetValue(p.Name.TrimStart("@"c), v)
                            ' An output parameter takes the same-named result column, or the only
                            ' column when there is one, else NULL, whereas SQL Server returns what
                            ' the procedure assigned.
                            If v Is Nothing AndAlso values.Count = 1 Then v = values.Values.First()
                            ReturnValue(w, ordinal, p.Name, If(v, DBNull.Value))
                        End If
                        ordinal += 1
                    Next
                ElseIf Not returnsVoid Then
                    Dim rows As New List(Of Object())
                    While reader.Read()
                        Dim values(reader.FieldCount - 1) As Object
                        reader.GetValues(values)
                        rows.Add(values)
                    End While
                    SendRowSet(w, reader, rows, "")
                    Done(w, &HFF, &H11, rows.Count)
                End If
            End Using
        End Using
        w.Write(CByte(&H79))
        w.Write(0)
        Done(w, &HFE, 0, 0)
    End Sub

    Private Sub ReturnValue(ByVal w As BinaryWriter, ByVal ordinal As Integer, ByVal name As String, ByVal value As Object)
        ' The output value's type comes from the .NET value, NULL as a string and decimals with
        ' scale 4, where SQL Server sends the parameter's declared type.
        Dim t As Type = If(IsDBNull(value), GetType(String), value.GetType())
        w.Write(CByte(&HAC))
        w.Write(CUShort(ordinal))
        BVarChar(w, name)
        w.Write(CByte(1))
        w.Write(0)
        w.Write(CUShort(1))
        WriteTypeInfo(w, t, 4)
        WriteValue(w, t, 4, value)
    End Sub
End Class
