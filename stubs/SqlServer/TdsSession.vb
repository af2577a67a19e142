' The TDS side of the SQL Server stand-in: one client connection, its login, and its requests.
Imports System.Globalization
Imports System.Net.Sockets

Public Class TdsSession
    Private client As TcpClient
    Private stream As NetworkStream
    Private packetSize As Integer = 4096
    Private db As Store
    Private output As New MemoryStream
    ' SQL_Latin1_General_CP1_CI_AS
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Public Sub New(ByVal client As TcpClient)
        Me.client = client
        stream = client.GetStream()
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Integer
                Dim message As Byte() = ReadMessage(type)
                If message Is Nothing Then Exit Do
                Select Case type
                    Case &H12 : PreLogin()
                    Case &H10 : If Not Login(message) Then Exit Do
                    Case &H1 : Batch(message)
                    Case &H3 : Rpc(message)
                    ' Attention is answered with an acknowledging DONE. Each request runs to its
                    ' end before the next message is read, so, unlike SQL Server, nothing is ever
                    ' cancelled.
                    Case &H6 : Done(&HFD, &H20, 0, 0)
                    ' SqlClient sends transaction-manager requests for BeginTransaction, Commit
                    ' and Rollback. SQL Server handles them, but here they and every other
                    ' unlisted message type get error 50000.
                    Case Else : SendError(50000, "Unsupported request.", 16)
                End Select
                Flush()
            Loop
        Catch ex As IOException
        Finally
            If db IsNot Nothing Then db.Close()
            client.Close()
        End Try
    End Sub

    Private Function ReadMessage(ByRef type As Integer) As Byte()
        Dim message As New MemoryStream
        Do
            Dim header As Byte() = ReadBytes(8)
            If header Is Nothing Then Return Nothing
            type = header(0)
            Dim body As Byte() = ReadBytes((CInt(header(2)) << 8 Or header(3)) - 8)
            If body Is Nothing Then Return Nothing
            message.Write(body, 0, body.Length)
            If (header(1) And 1) = 1 Then Return message.ToArray
        Loop
    End Function

    Private Function ReadBytes(ByVal count As Integer) As Byte()
        Dim buffer(count - 1) As Byte
        Dim read As Integer = 0
        Do While read < count
            Dim n As Integer = stream.Read(buffer, read, count - read)
            If n = 0 Then Return Nothing
            read += n
        Loop
        Return buffer
    End Function

    Private Sub Flush()
        Dim data As Byte() = output.ToArray
        output = New MemoryStream
        Dim offset As Integer = 0
        Dim id As Integer = 1
        Do
            Dim n As Integer = Math.Min(packetSize - 8, data.Length - offset)
            Dim last As Boolean = offset + n >= data.Length
            Dim header As Byte() = {4, If(last, 1, 0), CByte((n + 8) >> 8), CByte((n + 8) And 255), 0, 0, CByte(id And 255), 0}
            stream.Write(header, 0, 8)
            stream.Write(data, offset, n)
            offset += n
            id += 1
            If last Then Exit Do
        Loop
    End Sub

    ' ---- writing tokens ----
    Private Sub W(ByVal ParamArray bytes As Byte())
        output.Write(bytes, 0, bytes.Length)
    End Sub
    Private Sub W16(ByVal v As Integer)
        W(CByte(v And 255), CByte((v >> 8) And 255))
    End Sub
    Private Sub W32(ByVal v As Long)
        W(BitConverter.GetBytes(CUInt(v And &HFFFFFFFFL)))
    End Sub
    Private Sub W64(ByVal v As Long)
        W(BitConverter.GetBytes(v))
    End Sub
    Private Sub BVarChar(ByVal s As String)
        W(CByte(s.Length))
        W(Encoding.Unicode.GetBytes(s))
    End Sub
    Private Sub UsVarChar(ByVal s As String)
        W16(s.Length)
        W(Encoding.Unicode.GetBytes(s))
    End Sub
    ' Writes a token whose body goes through a length prefix of two bytes.
    Private Sub Token(ByVal token As Byte, ByVal body As Action)
        Dim outer As MemoryStream = output
        output = New MemoryStream
        body()
        Dim data As Byte() = output.ToArray
        output = outer
        W(token)
        W16(data.Length)
        W(data)
    End Sub

    Private Sub Done(ByVal token As Byte, ByVal status As Integer, ByVal command As Integer, ByVal count As Long)
        W(token)
        W16(status)
        W16(command)
        W64(count)
    End Sub

    Private Sub SendError(ByVal number As Integer, ByVal text As String, ByVal severity As Integer)
        Token(&HAA, Sub()
                        W32(number)
                        W(1, CByte(severity))
                        UsVarChar(text)
                        BVarChar("localhost")
                        BVarChar("")
                        W32(1)
                    End Sub)
    End Sub

    ' ---- login ----
    Private Sub PreLogin()
        ' VERSION, ENCRYPTION (not supported), INSTOPT, MARS (off), terminator; then their data.
        W(0, 0, 21, 0, 6, 1, 0, 27, 0, 1, 2, 0, 28, 0, 1, 4, 0, 29, 0, 1, &HFF)
        W(11, 0, 12, &H38, 0, 0, 2, 0, 0)
    End Sub

    Private Function Login(ByVal m As Byte()) As Boolean
        Dim text = Function(offsetAt As Integer) Encoding.Unicode.GetString(m, BitConverter.ToUInt16(m, offsetAt), BitConverter.ToUInt16(m, offsetAt + 2) * 2)
        Dim version As Byte() = {m(7), m(6), m(5), m(4)}
        packetSize = Math.Max(512, Math.Min(32767, BitConverter.ToInt32(m, 8)))
        Dim user As String = text(40)
        Dim pwd As Byte() = New Byte(BitConverter.ToUInt16(m, 46) * 2 - 1) {}
        For i As Integer = 0 To pwd.Length - 1
            Dim b As Integer = m(BitConverter.ToUInt16(m, 44) + i) Xor &HA5
            pwd(i) = CByte(((b << 4) Or (b >> 4)) And 255)
        Next
        Dim database As String = text(68)
        If Not String.Equals(user, Program.User, StringComparison.OrdinalIgnoreCase) OrElse Encoding.Unicode.GetString(pwd) <> Program.Password Then
            SendError(18456, "Login failed for user '" & user & "'.", 14)
            Done(&HFD, 2, 0, 0)
            Flush()
            Return False
        End If
        Dim file As String = Store.CatalogPath(database)
        If file Is Nothing Then
            SendError(4060, "Cannot open database """ & database & """ requested by the login. The login failed.", 11)
            Done(&HFD, 2, 0, 0)
            Flush()
            Return False
        End If
        db = New Store(file)
        Token(&HE3, Sub()
                        W(1)
                        BVarChar(database)
                        BVarChar("master")
                    End Sub)
        Token(&HE3, Sub()
                        W(7, 5)
                        W(Collation)
                        W(0)
                    End Sub)
        Token(&HE3, Sub()
                        W(4)
                        BVarChar(packetSize.ToString)
                        BVarChar("4096")
                    End Sub)
        ' LOGINACK echoes the TDS version the client asked for, whereas SQL Server answers with
        ' the version it settles on.
        Token(&HAD, Sub()
                        W(1)
                        W(version(0), version(1), version(2), version(3))
                        BVarChar("Microsoft SQL Server")
                        W(11, 0, 12, &H38)
                    End Sub)
        Done(&HFD, 0, 0, 0)
        Return True
    End Function

    ' ---- requests ----
    Private Sub Batch(ByVal m As Byte())
        Dim start As Integer = BitConverter.ToInt32(m, 0)
        Respond(Encoding.Unicode.GetString(m, start, m.Length - start), New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase), &HFD)
    End Sub

    Private Sub Rpc(ByVal m As Byte())
        Dim r As New BinaryReader(New MemoryStream(m))
        r.ReadBytes(r.ReadInt32() - 4)
        Dim nameLength As Integer = r.ReadUInt16()
        Dim proc As String
        If nameLength = &HFFFF Then
            ' Of the well-known procedure IDs only sp_executesql is recognised. Others that SQL
            ' Server runs, such as sp_prepare or sp_cursoropen, end as error 2812 for procedure
            ' '?'.
            proc = If(r.ReadUInt16() = 10, "sp_executesql", "?")
        Else
            proc = Encoding.Unicode.GetString(r.ReadBytes(nameLength * 2))
        End If
        r.ReadUInt16()
        Dim values As New List(Of Object)
        Dim params As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Do While r.BaseStream.Position < r.BaseStream.Length
            Dim name As String = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
            ' The status byte, which marks output parameters, is ignored, so no output values are
            ' sent back, unlike SQL Server, which returns a RETURNVALUE token for each.
            r.ReadByte()
            Dim value As Object = ReadValue(r)
            values.Add(value)
            If name <> "" Then params(name) = value
        Loop
        If Not String.Equals(proc, "sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            SendError(2812, "Could not find stored procedure '" & proc & "'.", 16)
            Done(&HFE, 2, 0, 0)
            Return
        End If
        Respond(CStr(values(0)), params, &HFF)
        W(&H79)
        W32(0)
        Done(&HFE, 0, 0, 0)
    End Sub

    ' Runs the SQL and writes each statement's result, then a DONE (or DONEINPROC inside an RPC).
    Private Sub Respond(ByVal sql As String, ByVal params As Dictionary(Of String, Object), ByVal doneToken As Byte)
        Dim results As List(Of StatementResult)
        Try
            results = db.Execute(sql, params)
        Catch ex As SqlError
            SendError(ex.Number, ex.Message, 16)
            Done(doneToken, 2, 0, 0)
            Return
        End Try
        For i As Integer = 0 To results.Count - 1
            Dim res As StatementResult = results(i)
            If res.Columns IsNot Nothing Then WriteResultSet(res)
            Dim more As Integer = If(i < results.Count - 1 OrElse doneToken = &HFF, 1, 0)
            Done(doneToken, &H10 Or more, res.Command, res.RowsAffected)
        Next
        If results.Count = 0 Then Done(doneToken, If(doneToken = &HFF, 1, 0), 0, 0)
    End Sub

    ' ---- values ----
    Private Enum Kind
        Int
        BigInt
        Bit
        Money
        Dec
        Float
        DateTime
        NVarChar
        NVarCharMax
        VarBinaryMax
    End Enum

    ''' <summary>
    ''' Unlike SQL Server, where a column's wire type comes from the schema, here it also depends on
    ''' the rows. An integer column turns bigint when any value leaves Int32's range, and an untyped
    ''' text column turns nvarchar(max) past 4000 characters.
    ''' </summary>
    Private Shared Function KindOf(ByVal declared As String, ByVal rows As List(Of Object()), ByVal column As Integer) As Kind
        Dim t As String = If(declared, "").ToLowerInvariant
        Dim values = rows.Select(Function(r) r(column)).Where(Function(v) v IsNot Nothing AndAlso v IsNot DBNull.Value).ToList
        If t.Contains("int") Then
            Return If(values.Any(Function(v) Math.Abs(Convert.ToInt64(v)) > Integer.MaxValue), Kind.BigInt, Kind.Int)
        ElseIf t = "bit" Then
            Return Kind.Bit
        ElseIf t.Contains("money") Then
            Return Kind.Money
        ElseIf t.StartsWith("decimal") OrElse t.StartsWith("numeric") Then
            Return Kind.Dec
        ElseIf t = "float" OrElse t = "real" Then
            Return Kind.Float
        ElseIf t.Contains("date") Then
            ' Every declared type containing "date", including date and datetime2, goes out as
            ' datetime, with its 1/300 s precision.
            Return Kind.DateTime
        ElseIf t.Contains("ntext") OrElse t = "text" Then
            Return Kind.NVarCharMax
        ElseIf t.Contains("char") Then
            Return Kind.NVarChar
        ElseIf t.Contains("image") OrElse t.Contains("binary") OrElse t = "blob" Then
            Return Kind.VarBinaryMax
        End If
        If values.Count = 0 Then Return Kind.NVarChar
        If TypeOf values(0) Is Long OrElse TypeOf values(0) Is Integer Then Return If(values.Any(Function(v) Math.Abs(Convert.ToInt64(v)) > Integer.MaxValue), Kind.BigInt, Kind.Int)
        If TypeOf values(0) Is Double Then Return Kind.Float
        If TypeOf values(0) Is Byte() Then Return Kind.VarBinaryMax
        Return If(values.Any(Function(v) Convert.ToString(v, CultureInfo.InvariantCulture).Length > 4000), Kind.NVarCharMax, Kind.NVarChar)
    End Function

    Private Sub WriteResultSet(ByVal res As StatementResult)
        Dim kinds As New List(Of Kind)
        W(&H81)
        W16(res.Columns.Count)
        For i As Integer = 0 To res.Columns.Count - 1
            Dim k As Kind = KindOf(res.DeclaredTypes(i), res.Rows, i)
            kinds.Add(k)
            W32(0)
            W16(1)
            Select Case k
                Case Kind.Int : W(&H26, 4)
                Case Kind.BigInt : W(&H26, 8)
                Case Kind.Bit : W(&H68, 1)
                Case Kind.Money : W(&H6E, 8)
                ' Every decimal or numeric column is sent as precision 38, scale 4, and WriteValue
                ' rounds its values to four places, whereas SQL Server sends each column's own
                ' precision and scale.
                Case Kind.Dec : W(&H6A, 17, 38, 4)
                Case Kind.Float : W(&H6D, 8)
                Case Kind.DateTime : W(&H6F, 8)
                Case Kind.NVarChar : W(&HE7, &H40, &H1F) : W(Collation)
                Case Kind.NVarCharMax : W(&HE7, &HFF, &HFF) : W(Collation)
                Case Kind.VarBinaryMax : W(&HA5, &HFF, &HFF)
            End Select
            BVarChar(res.Columns(i))
        Next
        For Each row As Object() In res.Rows
            W(&HD1)
            For i As Integer = 0 To row.Length - 1
                WriteValue(kinds(i), row(i))
            Next
        Next
    End Sub

    Private Sub WriteValue(ByVal k As Kind, ByVal v As Object)
        Dim isNull As Boolean = v Is Nothing OrElse v Is DBNull.Value
        Dim inv As CultureInfo = CultureInfo.InvariantCulture
        Select Case k
            Case Kind.NVarCharMax, Kind.VarBinaryMax
                If isNull Then
                    W64(-1)
                Else
                    Dim data As Byte() = If(k = Kind.VarBinaryMax, If(TryCast(v, Byte()), Encoding.UTF8.GetBytes(Convert.ToString(v, inv))), Encoding.Unicode.GetBytes(Convert.ToString(v, inv)))
                    W64(data.Length)
                    If data.Length > 0 Then
                        W32(data.Length)
                        W(data)
                    End If
                    W32(0)
                End If
            Case Kind.NVarChar
                If isNull Then
                    W16(&HFFFF)
                Else
                    Dim data As Byte() = Encoding.Unicode.GetBytes(Convert.ToString(v, inv))
                    W16(data.Length)
                    W(data)
                End If
            Case Else
                If isNull Then
                    W(0)
                    Return
                End If
                Select Case k
                    Case Kind.Int : W(4) : W32(Convert.ToInt64(v))
                    Case Kind.BigInt : W(8) : W64(Convert.ToInt64(v))
                    Case Kind.Bit : W(1, If(IsTrue(v), 1, 0))
                    Case Kind.Float : W(8) : W(BitConverter.GetBytes(Convert.ToDouble(v, inv)))
                    Case Kind.Money
                        Dim units As Long = CLng(Math.Round(Convert.ToDecimal(v, inv) * 10000D))
                        W(8) : W32(units >> 32) : W32(units And &HFFFFFFFFL)
                    Case Kind.Dec
                        Dim d As Decimal = Math.Round(Convert.ToDecimal(v, inv) * 10000D)
                        Dim bits As Integer() = Decimal.GetBits(d)
                        W(17, If(d < 0, 0, 1))
                        W32(bits(0)) : W32(bits(1)) : W32(bits(2)) : W32(0)
                    Case Kind.DateTime
                        Dim t As Date = If(TypeOf v Is String, Date.Parse(CStr(v), inv), Convert.ToDateTime(v, inv))
                        Dim ticks As Long = CLng(Math.Round(t.TimeOfDay.TotalMilliseconds * 0.3))
                        W(8) : W32(CLng((t.Date - New Date(1900, 1, 1)).TotalDays)) : W32(ticks)
                End Select
        End Select
    End Sub

    Private Shared Function IsTrue(ByVal v As Object) As Boolean
        If TypeOf v Is String Then Return CStr(v).Trim = "1" OrElse String.Equals(CStr(v).Trim, "true", StringComparison.OrdinalIgnoreCase)
        Return Convert.ToInt64(v) <> 0
    End Function

    ' Reads one RPC parameter's TYPE_INFO and value, as the value SQLite stores.
    Private Shared Function ReadValue(ByVal r As BinaryReader) As Object
        Dim type As Integer = r.ReadByte()
        Select Case type
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24   ' INTN BITN FLTN MONEYN DATETIMN GUID
                r.ReadByte()
                Dim n As Integer = r.ReadByte()
                If n = 0 Then Return DBNull.Value
                Dim b As Byte() = r.ReadBytes(n)
                Select Case type
                    Case &H26
                        Select Case n
                            Case 1 : Return CLng(b(0))
                            Case 2 : Return CLng(BitConverter.ToInt16(b, 0))
                            Case 4 : Return CLng(BitConverter.ToInt32(b, 0))
                            Case Else : Return BitConverter.ToInt64(b, 0)
                        End Select
                    Case &H68 : Return CLng(If(b(0) <> 0, 1, 0))
                    Case &H6D : Return If(n = 4, CDbl(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
                    Case &H6E
                        Dim units As Long = If(n = 4, BitConverter.ToInt32(b, 0), (CLng(BitConverter.ToInt32(b, 0)) << 32) Or BitConverter.ToUInt32(b, 4))
                        Return CDbl(units / 10000D)
                    Case &H6F
                        Dim t As Date
                        If n = 4 Then
                            t = New Date(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2))
                        Else
                            t = New Date(1900, 1, 1).AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(b, 4) / 0.3))
                        End If
                        Return t.ToString(Store.DateFormat, CultureInfo.InvariantCulture)
                    Case Else : Return New Guid(b).ToString
                End Select
            Case &H6A, &H6C   ' DECIMALN NUMERICN
                r.ReadByte()
                r.ReadByte()
                Dim scale As Integer = r.ReadByte()
                Dim n As Integer = r.ReadByte()
                If n = 0 Then Return DBNull.Value
                Dim positive As Boolean = r.ReadByte() = 1
                Dim mag As Byte() = r.ReadBytes(n - 1)
                Dim parts(3) As Integer
                For i As Integer = 0 To Math.Min(12, mag.Length) \ 4 - 1
                    parts(i) = BitConverter.ToInt32(mag, i * 4)
                Next
                Return CDbl(New Decimal(parts(0), parts(1), parts(2), Not positive, CByte(scale)))
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD   ' NVARCHAR NCHAR VARCHAR CHAR VARBINARY BINARY
                Dim maxLength As Integer = r.ReadUInt16()
                If type <> &HA5 AndAlso type <> &HAD Then r.ReadBytes(5)
                Dim data As Byte()
                If maxLength = &HFFFF Then
                    Dim total As ULong = r.ReadUInt64()
                    If total = ULong.MaxValue Then Return DBNull.Value
                    Dim ms As New MemoryStream
                    Do
                        Dim chunk As Integer = r.ReadInt32()
                        If chunk = 0 Then Exit Do
                        ms.Write(r.ReadBytes(chunk), 0, chunk)
                    Loop
                    data = ms.ToArray
                Else
                    Dim n As Integer = r.ReadUInt16()
                    If n = &HFFFF Then Return DBNull.Value
                    data = r.ReadBytes(n)
                End If
                Return Decode(type, data)
            Case &H63, &H23, &H22   ' NTEXT TEXT IMAGE
                r.ReadInt32()
                If type <> &H22 Then r.ReadBytes(5)
                Dim n As Integer = r.ReadInt32()
                If n = -1 Then Return DBNull.Value
                Return Decode(type, r.ReadBytes(n))
            Case Else
                Throw New IOException("Unsupported parameter type " & type)
        End Select
    End Function

    Private Shared Function Decode(ByVal type As Integer, ByVal data As Byte()) As Object
        Select Case type
            Case &HE7, &HEF, &H63 : Return Encoding.Unicode.GetString(data)
            ' The collation bytes skipped in ReadValue are not used: varchar, char and text always
            ' decode as code page 1252, where SQL Server follows the parameter's collation.
            Case &HA7, &HAF, &H23 : Return Encoding.GetEncoding(1252).GetString(data)
            Case Else : Return data
        End Select
    End Function
End Class
