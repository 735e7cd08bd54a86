' Part of the SQL Server stand-in: TDS packets, tokens and value encodings.
Imports System.IO
Imports System.Text

Public Module Tds
    Public Const Batch As Byte = 1, Rpc As Byte = 3, TabularResult As Byte = 4, Attention As Byte = 6
    Public Const TransactionManager As Byte = 14, Login7 As Byte = 16, PreLogin As Byte = 18
    ' Thai, case- and width-insensitive: varchar values travel in code page 874.
    Public ReadOnly Collation As Byte() = {&H1E, &H4, &HD0, &H0, &H0}

    ''' <summary>Reads one whole message (all its packets); Nothing when the client has gone.</summary>
    Public Function ReadMessage(ByVal s As Stream, ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim body As New MemoryStream
        Dim first As Boolean = True
        Do
            Dim header(7) As Byte
            If Not ReadExactly(s, header, 8) Then Return Nothing
            type = header(0)
            If first Then status = header(1)
            first = False
            Dim length As Integer = header(2) * 256 + header(3)
            Dim data(length - 9) As Byte
            If Not ReadExactly(s, data, length - 8) Then Return Nothing
            body.Write(data, 0, data.Length)
            If (header(1) And 1) = 1 Then Exit Do
        Loop
        Return body.ToArray()
    End Function

    Private Function ReadExactly(ByVal s As Stream, ByVal buffer As Byte(), ByVal count As Integer) As Boolean
        Dim done As Integer = 0
        While done < count
            Dim n As Integer = s.Read(buffer, done, count - done)
            If n <= 0 Then Return False
            done += n
        End While
        Return True
    End Function

    Public Sub WriteMessage(ByVal s As Stream, ByVal type As Byte, ByVal body As Byte(), ByVal packetSize As Integer)
        Dim max As Integer = packetSize - 8
        Dim offset As Integer = 0
        Dim id As Byte = 1
        Do
            Dim n As Integer = Math.Min(max, body.Length - offset)
            Dim last As Boolean = offset + n >= body.Length
            Dim packet(n + 7) As Byte
            packet(0) = type
            packet(1) = If(last, CByte(1), CByte(0))
            packet(2) = CByte((n + 8) >> 8)
            packet(3) = CByte((n + 8) And 255)
            ' Only the packet id is set among header bytes 4 to 7, so the SPID in bytes 4 and 5
            ' always goes out as zero, whereas SQL Server puts the session's process id there.
            packet(6) = id
            Array.Copy(body, offset, packet, 8, n)
            s.Write(packet, 0, packet.Length)
            offset += n
            id = CByte((id + 1) Mod 256)
            If last Then Exit Do
        Loop
        s.Flush()
    End Sub

    Public Sub BVarChar(ByVal w As BinaryWriter, ByVal text As String)
        w.Write(CByte(text.Length))
        w.Write(Encoding.Unicode.GetBytes(text))
    End Sub

    Public Sub UsVarChar(ByVal w As BinaryWriter, ByVal text As String)
        w.Write(CUShort(text.Length))
        w.Write(Encoding.Unicode.GetBytes(text))
    End Sub

    Public Sub Done(ByVal w As BinaryWriter, ByVal token As Byte, ByVal status As UShort, ByVal rows As Long)
        w.Write(token)
        w.Write(status)
        w.Write(CUShort(0))
        w.Write(rows)
    End Sub

    Public Sub EnvChange(ByVal w As BinaryWriter, ByVal type As Byte, ByVal newValue As Byte(), ByVal oldValue As Byte())
        w.Write(CByte(&HE3))
        w.Write(CUShort(3 + newValue.Length + oldValue.Length))
        w.Write(type)
        ' Database and packet size travel as B_VARCHAR (a length in characters), the rest as B_VARBYTE.
        Dim unit As Integer = If(type = 1 OrElse type = 4, 2, 1)
        w.Write(CByte(newValue.Length \ unit))
        w.Write(newValue)
        w.Write(CByte(oldValue.Length \ unit))
        w.Write(oldValue)
    End Sub

    Public Sub ErrorToken(ByVal w As BinaryWriter, ByVal message As String)
        Dim body As New MemoryStream
        Dim b As New BinaryWriter(body, Encoding.Unicode)
        b.Write(50000)
        b.Write(CByte(1))
        b.Write(CByte(16))
        UsVarChar(b, If(message.Length > 4000, message.Substring(0, 4000), message))
        BVarChar(b, "SqlServerStandIn")
        BVarChar(b, "")
        b.Write(1)
        w.Write(CByte(&HAA))
        w.Write(CUShort(body.Length))
        w.Write(body.ToArray())
    End Sub

    ''' <summary>The TDS type of a result column of the given .NET type.</summary>
    Public Sub WriteTypeInfo(ByVal w As BinaryWriter, ByVal t As Type, ByVal scale As Integer)
        ' A PostgreSQL date (DateOnly) goes as a datetime, which SqlClient hands on as a DateTime.
        If t Is GetType(DateOnly) Then t = GetType(DateTime)
        Select Case Type.GetTypeCode(t)
            ' Int16 and Byte columns are described as 4-byte INTN, not the 2- and 1-byte forms SQL
            ' Server uses for smallint and tinyint, so SqlClient reads them back as Int32.
            Case TypeCode.Int16, TypeCode.Int32, TypeCode.Byte
                w.Write(CByte(&H26)) : w.Write(CByte(4))
            Case TypeCode.Int64
                w.Write(CByte(&H26)) : w.Write(CByte(8))
            Case TypeCode.Decimal
                w.Write(CByte(&H6A)) : w.Write(CByte(17)) : w.Write(CByte(38)) : w.Write(CByte(scale))
            ' Single is likewise widened to an 8-byte FLTN, which SqlClient reads as Double, where
            ' a SQL Server real column is a 4-byte float.
            Case TypeCode.Double, TypeCode.Single
                w.Write(CByte(&H6D)) : w.Write(CByte(8))
            Case TypeCode.DateTime
                w.Write(CByte(&H6F)) : w.Write(CByte(8))
            Case TypeCode.Boolean
                w.Write(CByte(&H68)) : w.Write(CByte(1))
            Case Else
                If t Is GetType(Byte()) Then
                    w.Write(CByte(&HA5)) : w.Write(CUShort(&HFFFF))
                Else
                    w.Write(CByte(&HE7)) : w.Write(CUShort(&HFFFF)) : w.Write(Collation)
                End If
        End Select
    End Sub

    Public Sub WriteValue(ByVal w As BinaryWriter, ByVal t As Type, ByVal scale As Integer, ByVal value As Object)
        If t Is GetType(DateOnly) Then t = GetType(DateTime)
        If TypeOf value Is DateOnly Then value = CType(value, DateOnly).ToDateTime(TimeOnly.MinValue)
        Dim isNull As Boolean = value Is Nothing OrElse IsDBNull(value)
        Select Case Type.GetTypeCode(t)
            Case TypeCode.Int16, TypeCode.Int32, TypeCode.Byte
                If isNull Then w.Write(CByte(0)) Else w.Write(CByte(4)) : w.Write(Convert.ToInt32(value))
            Case TypeCode.Int64
                If isNull Then w.Write(CByte(0)) Else w.Write(CByte(8)) : w.Write(Convert.ToInt64(value))
            Case TypeCode.Decimal
                If isNull Then
                    w.Write(CByte(0))
                Else
                    Dim d As Decimal = Math.Round(Convert.ToDecimal(value), scale)
                    Dim m As Numerics.BigInteger = Numerics.BigInteger.Abs(New Numerics.BigInteger(d * CDec(Math.Pow(10, scale))))
                    Dim bytes(15) As Byte
                    Dim raw As Byte() = m.ToByteArray()
                    Array.Copy(raw, bytes, Math.Min(16, raw.Length))
                    w.Write(CByte(17)) : w.Write(If(d < 0, CByte(0), CByte(1))) : w.Write(bytes)
                End If
            Case TypeCode.Double, TypeCode.Single
                If isNull Then w.Write(CByte(0)) Else w.Write(CByte(8)) : w.Write(Convert.ToDouble(value))
            Case TypeCode.DateTime
                If isNull Then
                    w.Write(CByte(0))
                Else
                    Dim d As DateTime = CDate(value)
                    w.Write(CByte(8))
                    w.Write(CInt((d.Date - New DateTime(1900, 1, 1)).TotalDays))
                    w.Write(CInt(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3)))
                End If
            Case TypeCode.Boolean
                If isNull Then w.Write(CByte(0)) Else w.Write(CByte(1)) : w.Write(If(CBool(value), CByte(1), CByte(0)))
            Case Else
                If isNull Then
                    w.Write(ULong.MaxValue)
                Else
                    Dim bytes As Byte() = If(TypeOf value Is Byte(), CType(value, Byte()), Encoding.Unicode.GetBytes(Convert.ToString(value, Globalization.CultureInfo.InvariantCulture)))
                    w.Write(CULng(bytes.Length))
                    If bytes.Length > 0 Then
                        w.Write(bytes.Length)
                        w.Write(bytes)
                    End If
                    w.Write(0)
                End If
        End Select
    End Sub
End Module
