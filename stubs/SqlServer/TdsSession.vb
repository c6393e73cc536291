' Stand-in for SQL Server: one client connection speaking TDS 7.4 as far as SqlClient needs it
' (PRELOGIN without encryption, LOGIN7, SQL batches, RPC sp_executesql and stored procedures).
Imports System.IO
Imports System.Net.Sockets
Imports System.Text

''' <summary>
''' Serves one TCP connection: Run reads whole TDS messages and dispatches prelogin, login, SQL
''' batch and RPC requests. Requests go to a SqlEngine opened on the login's database. Each reply is
''' built by a TokenWriter, whose tokens Send splits into packets.
''' </summary>
Public Class TdsSession
    Private ReadOnly client As TcpClient
    Private ReadOnly store As CatalogStore
    Private stream As NetworkStream
    Private engine As SqlEngine
    Private loginCatalog As String
    Private Const PacketSize As Integer = 4096

    Public Sub New(client As TcpClient, store As CatalogStore)
        Me.client = client
        Me.store = store
    End Sub

    Public Sub Run()
        Try
            stream = client.GetStream()
            Do
                Dim type As Byte, status As Byte
                Dim msg = ReadMessage(type, status)
                If msg Is Nothing Then Exit Do
                ' A set reset-connection bit only reopens the login database, and only when the
                ' current one differs, while SQL Server resets the session state on every such
                ' request.
                If (status And &H8) <> 0 AndAlso engine IsNot Nothing AndAlso engine.Catalog <> loginCatalog Then engine.Open(loginCatalog)
                ' Any other message type gets no reply here, such as an attention (cancel) or a
                ' transaction manager request, while SQL Server answers both.
                Select Case type
                    Case &H12 : SendPrelogin()
                    Case &H10 : Login(msg)
                    Case &H1, &H3
                        Try
                            If type = &H1 Then SqlBatch(msg) Else Rpc(msg)
                        Catch ex As Exception When Not TypeOf ex Is IOException
                            Dim w As New TokenWriter
                            ' Every failure of a batch or RPC is reported as error 50000, while
                            ' SQL Server sends the specific number of the error that occurred.
                            w.ErrorToken(50000, ex.Message)
                            w.Done(If(type = &H1, &HFD, &HFE), &H2, 0, 0)
                            Send(w)
                        End Try
                End Select
            Loop
        Catch ex As IOException
        Catch ex As SocketException
        Catch ex As Exception
            Console.Error.WriteLine(ex.ToString())
        Finally
            If engine IsNot Nothing Then engine.Close()
            client.Close()
        End Try
    End Sub

    ' ---------------------------------------------------------------- packets

    Private Function ReadExact(n As Integer) As Byte()
        Dim buf(n - 1) As Byte
        Dim got = 0
        While got < n
            Dim r = stream.Read(buf, got, n - got)
            If r <= 0 Then Return Nothing
            got += r
        End While
        Return buf
    End Function

    ''' <summary>One message, packets joined until the end-of-message bit; Nothing when the client has gone.</summary>
    Private Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim ms As New MemoryStream
        Dim first = True
        Do
            Dim h = ReadExact(8)
            If h Is Nothing Then Return Nothing
            Dim len = (CInt(h(2)) << 8) Or h(3)
            If first Then
                type = h(0)
                status = h(1)
                first = False
            End If
            If len > 8 Then
                Dim body = ReadExact(len - 8)
                If body Is Nothing Then Return Nothing
                ms.Write(body, 0, body.Length)
            End If
            If (h(1) And &H1) <> 0 Then Exit Do
        Loop
        Return ms.ToArray()
    End Function

    Private Sub Send(w As TokenWriter)
        Send(w.ToArray())
    End Sub

    Private Sub Send(data As Byte())
        Dim pos = 0, id = 1
        Do
            Dim n = Math.Min(PacketSize - 8, data.Length - pos)
            Dim last = pos + n >= data.Length
            Dim pkt(n + 7) As Byte
            pkt(0) = 4
            pkt(1) = CByte(If(last, 1, 0))
            pkt(2) = CByte((n + 8) >> 8)
            pkt(3) = CByte((n + 8) And &HFF)
            pkt(6) = CByte(id And &HFF)
            Array.Copy(data, pos, pkt, 8, n)
            stream.Write(pkt, 0, pkt.Length)
            pos += n
            id += 1
            If last Then Exit Do
        Loop
        stream.Flush()
    End Sub

    ' ---------------------------------------------------------------- login

    Private Sub SendPrelogin()
        Send(New Byte() {&H0, &H0, &H15, &H0, &H6, &H1, &H0, &H1B, &H0, &H1, &H2, &H0, &H1C, &H0, &H1, &H4, &H0, &H1D, &H0, &H1, &HFF,
                         &HF, &H0, &H7, &HD0, &H0, &H0, &H2, &H0, &H0})
    End Sub

    ''' <summary>
    ''' Any login is accepted: the user name and password are never read or checked, unlike SQL
    ''' Server, which rejects bad credentials with error 18456.
    ''' </summary>
    Private Sub Login(msg As Byte())
        Dim ib = BitConverter.ToUInt16(msg, 68), cch = BitConverter.ToUInt16(msg, 70)
        Dim db = Encoding.Unicode.GetString(msg, ib, cch * 2)
        If db = "" Then db = "master"
        Dim w As New TokenWriter
        engine = New SqlEngine(store)
        engine.Open(db)
        loginCatalog = db
        w.EnvDatabase(db, "master")
        w.Raw(New Byte() {&HE3, &H8, &H0, &H7, &H5, &H9, &H4, &HD0, &H0, &H34, &H0})
        w.Raw(New Byte() {&HAD, &H32, &H0, &H1, &H74, &H0, &H0, &H4, 20})
        w.Raw(Encoding.Unicode.GetBytes("Microsoft SQL Server"))
        w.Raw(New Byte() {&HF, &H0, &H7, &HD0})
        w.Done(&HFD, 0, 0, 0)
        Send(w)
    End Sub

    ' ---------------------------------------------------------------- requests

    Private Sub SqlBatch(msg As Byte())
        Dim skip = BitConverter.ToInt32(msg, 0)
        Dim text = Encoding.Unicode.GetString(msg, skip, msg.Length - skip)
        Dim w As New TokenWriter
        Dim results = engine.RunBatch(text, Nothing)
        If results.Count = 0 Then w.Done(&HFD, 0, 0, 0)
        For i = 0 To results.Count - 1
            Dim r = results(i)
            Dim more = If(i < results.Count - 1, 1, 0)
            If r.ErrorMessage IsNot Nothing Then
                w.ErrorToken(r.ErrorNumber, r.ErrorMessage)
                w.Done(&HFD, &H2, 0, 0)
                Exit For
            End If
            If r.NewCatalog IsNot Nothing Then w.EnvDatabase(r.NewCatalog, r.OldCatalog)
            If r.Columns IsNot Nothing Then w.Result(r)
            w.Done(&HFD, more Or If(r.HasCount, &H10, 0), r.CurCmd, r.Count)
        Next
        Send(w)
    End Sub

    Private Sub Rpc(msg As Byte())
        Dim pos = BitConverter.ToInt32(msg, 0)
        Dim nameLen As Integer = BitConverter.ToUInt16(msg, pos)
        pos += 2
        Dim name As String = Nothing
        Dim procId = 0
        If nameLen = &HFFFF Then
            procId = BitConverter.ToUInt16(msg, pos)
            pos += 2
        Else
            name = Encoding.Unicode.GetString(msg, pos, nameLen * 2)
            pos += nameLen * 2
        End If
        pos += 2
        Dim names As New List(Of String), values As New List(Of BoundParam)
        Dim w As New TokenWriter
        Try
            While pos < msg.Length
                Dim pname As String = Nothing
                values.Add(ReadParam(msg, pos, pname))
                names.Add(pname)
            End While
        Catch ex As Exception
            w.ErrorToken(8016, "The incoming tabular data stream (TDS) remote procedure call (RPC) protocol stream is incorrect. " & ex.Message)
            w.Done(&HFE, &H2, 0, 0)
            Send(w)
            Return
        End Try
        Dim results As List(Of StatementResult)
        If procId = 10 OrElse String.Equals(name, "sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            Dim ps As New Dictionary(Of String, BoundParam)(StringComparer.OrdinalIgnoreCase)
            ' The declarations string that sp_executesql takes as its second parameter is skipped,
            ' so parameters are never checked against it, as SQL Server does.
            For i = 2 To values.Count - 1
                ps(names(i)) = values(i)
            Next
            results = engine.RunBatch(Convert.ToString(values(0).Value), ps)
        Else
            Dim ps As New Dictionary(Of String, BoundParam)(StringComparer.OrdinalIgnoreCase)
            For i = 0 To values.Count - 1
                ps(names(i)) = values(i)
            Next
            results = engine.RunProcedure(If(name, "sp_" & procId), ps)
            If results Is Nothing Then
                w.ErrorToken(2812, "Could not find stored procedure '" & name & "'.")
                w.Done(&HFE, &H2, 0, 0)
                Send(w)
                Return
            End If
        End If
        For Each r In results
            If r.ErrorMessage IsNot Nothing Then
                w.ErrorToken(r.ErrorNumber, r.ErrorMessage)
                w.Done(&HFE, &H2, 0, 0)
                Send(w)
                Return
            End If
            If r.NewCatalog IsNot Nothing Then w.EnvDatabase(r.NewCatalog, r.OldCatalog)
            If r.Columns IsNot Nothing Then w.Result(r)
            w.Done(&HFF, If(r.HasCount, &H10, 0), r.CurCmd, r.Count)
        Next
        ' The return status is always 0 and no output parameter values are sent, while SQL Server
        ' returns the procedure's RETURN value and its output parameters.
        w.Raw(New Byte() {&H79, 0, 0, 0, 0})
        w.Done(&HFE, 0, &HE0, 0)
        Send(w)
    End Sub

    ' ---------------------------------------------------------------- RPC parameters

    Private Shared Function ReadPlp(msg As Byte(), ByRef pos As Integer) As Byte()
        Dim total = BitConverter.ToUInt64(msg, pos)
        pos += 8
        If total = &HFFFFFFFFFFFFFFFFUL Then Return Nothing
        Dim ms As New MemoryStream
        Do
            Dim n = BitConverter.ToInt32(msg, pos)
            pos += 4
            If n = 0 Then Exit Do
            ms.Write(msg, pos, n)
            pos += n
        Loop
        Return ms.ToArray()
    End Function

    Private Shared Function LittleEndian(msg As Byte(), pos As Integer, n As Integer) As Long
        Dim v As Long = 0
        For i = n - 1 To 0 Step -1
            v = (v << 8) Or msg(pos + i)
        Next
        Return v
    End Function

    ''' <summary>One RPC parameter: its name (lower case, no @) and its value ready to bind.</summary>
    Private Shared Function ReadParam(msg As Byte(), ByRef pos As Integer, ByRef name As String) As BoundParam
        Dim nameLen = msg(pos)
        name = Encoding.Unicode.GetString(msg, pos + 1, nameLen * 2).TrimStart("@"c).ToLowerInvariant()
        pos += 1 + nameLen * 2 + 1
        Dim type = msg(pos)
        pos += 1
        Dim v As Object = DBNull.Value
        Dim kind = "num"
        Select Case type
            Case &H26
                Dim len = msg(pos + 1)
                pos += 2
                If len > 0 Then v = If(len = 1, CLng(msg(pos)), LittleEndian(msg, pos, len) << (64 - 8 * len) >> (64 - 8 * len))
                pos += len
            Case &H6F
                kind = "date"
                Dim len = msg(pos + 1)
                pos += 2
                If len = 4 Then
                    v = TsqlDates.Format(New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(msg, pos)).AddMinutes(BitConverter.ToUInt16(msg, pos + 2)))
                ElseIf len = 8 Then
                    v = TsqlDates.Format(New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(msg, pos)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(msg, pos + 4) * 10 / 3.0)))
                End If
                pos += len
            Case &H6C
                Dim scale = msg(pos + 2)
                pos += 3
                Dim len = msg(pos)
                pos += 1
                If len > 0 Then
                    Dim mag(11) As Byte
                    Array.Copy(msg, pos + 1, mag, 0, Math.Min(12, len - 1))
                    Dim d As New Decimal(BitConverter.ToInt32(mag, 0), BitConverter.ToInt32(mag, 4), BitConverter.ToInt32(mag, 8), msg(pos) = 0, scale)
                    v = CDbl(d)
                End If
                pos += len
            Case &H28
                kind = "date"
                Dim len = msg(pos)
                pos += 1
                If len > 0 Then v = TsqlDates.Format(New DateTime(1, 1, 1).AddDays(LittleEndian(msg, pos, 3)))
                pos += len
            Case &HE7
                Dim max As Integer = BitConverter.ToUInt16(msg, pos)
                pos += 7
                kind = "string"
                Dim data As Byte()
                If max = &HFFFF Then
                    data = ReadPlp(msg, pos)
                Else
                    Dim len As Integer = BitConverter.ToUInt16(msg, pos)
                    pos += 2
                    data = Nothing
                    If len <> &HFFFF Then
                        data = New Byte(len - 1) {}
                        Array.Copy(msg, pos, data, 0, len)
                        pos += len
                    End If
                End If
                If data IsNot Nothing Then v = Encoding.Unicode.GetString(data)
            Case Else
                ' Only int, datetime, decimal/numeric, date and nvarchar parameters are read,
                ' while SQL Server accepts every parameter type the protocol defines.
                Throw New NotSupportedException("Parameter type 0x" & type.ToString("X2") & " is not supported by the stand-in.")
        End Select
        Return New BoundParam With {.Value = v, .Kind = kind}
    End Function
End Class

''' <summary>Builds the tokens of one reply.</summary>
Public Class TokenWriter
    Private ReadOnly ms As New MemoryStream
    Private ReadOnly w As New BinaryWriter(ms)
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Public Function ToArray() As Byte()
        w.Flush()
        Return ms.ToArray()
    End Function

    Public Sub Raw(b As Byte())
        w.Write(b)
    End Sub

    Private Sub BVarchar(s As String)
        w.Write(CByte(s.Length))
        w.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Public Sub Done(token As Byte, status As Integer, curCmd As Integer, count As Long)
        w.Write(token)
        w.Write(CUShort(status))
        w.Write(CUShort(curCmd))
        w.Write(count)
    End Sub

    Public Sub EnvDatabase(newDb As String, oldDb As String)
        w.Write(CByte(&HE3))
        w.Write(CUShort(3 + 2 * newDb.Length + 2 * oldDb.Length))
        w.Write(CByte(1))
        BVarchar(newDb)
        BVarchar(oldDb)
    End Sub

    Public Sub ErrorToken(number As Integer, message As String)
        If message.Length > 4000 Then message = message.Substring(0, 4000)
        Const server = "SQLSTANDIN"
        w.Write(CByte(&HAA))
        ' State, severity and line number are fixed at 1, 16 and 1, and the server name is a
        ' constant, while SQL Server reports each error's own values.
        w.Write(CUShort(4 + 1 + 1 + 2 + 2 * message.Length + 1 + 2 * server.Length + 1 + 4))
        w.Write(number)
        w.Write(CByte(1))
        w.Write(CByte(16))
        w.Write(CUShort(message.Length))
        w.Write(Encoding.Unicode.GetBytes(message))
        BVarchar(server)
        BVarchar("")
        w.Write(1)
    End Sub

    ' ---------------------------------------------------------------- result sets

    Private Enum Wire
        Int
        Bit
        Float
        Dec
        Stamp
        Text
    End Enum

    Private Class WireCol
        Public Kind As Wire
        Public Size As Integer
        Public Precision As Integer
        Public Scale As Integer
        Public Pad As Integer
        Public Plp As Boolean
    End Class

    ''' <summary>COLMETADATA and ROWs, typed from the declared types, else from the values.</summary>
    Public Sub Result(r As StatementResult)
        Dim cols As New List(Of WireCol)
        For c = 0 To r.Columns.Count - 1
            cols.Add(WireFor(r.Columns(c).DeclType, r.Rows, c))
        Next
        w.Write(CByte(&H81))
        w.Write(CUShort(cols.Count))
        For c = 0 To cols.Count - 1
            Dim wc = cols(c)
            w.Write(0)
            w.Write(CUShort(&H9))
            Select Case wc.Kind
                Case Wire.Int : w.Write(New Byte() {&H26, CByte(wc.Size)})
                Case Wire.Bit : w.Write(New Byte() {&H68, 1})
                Case Wire.Float : w.Write(New Byte() {&H6D, CByte(wc.Size)})
                Case Wire.Dec : w.Write(New Byte() {&H6A, CByte(wc.Size), CByte(wc.Precision), CByte(wc.Scale)})
                Case Wire.Stamp : w.Write(New Byte() {&H6F, 8})
                Case Wire.Text
                    w.Write(CByte(&HE7))
                    w.Write(CUShort(If(wc.Plp, &HFFFF, 8000)))
                    w.Write(Collation)
            End Select
            Dim name = r.Columns(c).Name
            If name.Length > 128 Then name = name.Substring(0, 128)
            BVarchar(name)
        Next
        For Each row In r.Rows
            w.Write(CByte(&HD1))
            For c = 0 To cols.Count - 1
                WriteValue(cols(c), row(c))
            Next
        Next
    End Sub

    Private Shared Function IsNull(v As Object) As Boolean
        Return v Is Nothing OrElse TypeOf v Is DBNull
    End Function

    Private Shared Function WireFor(declType As String, rows As List(Of Object()), c As Integer) As WireCol
        Dim wc As New WireCol
        Dim args = If(declType Is Nothing, New Integer() {}, TypeArgs(declType))
        Select Case BaseType(declType)
            Case "int", "integer"
                wc.Kind = Wire.Int
                wc.Size = 4
                For Each row In rows
                    Dim l = ToLong(row(c))
                    If l.HasValue AndAlso (l.Value > Integer.MaxValue OrElse l.Value < Integer.MinValue) Then wc.Size = 8
                Next
            Case "smallint" : wc.Kind = Wire.Int : wc.Size = 2
            Case "tinyint" : wc.Kind = Wire.Int : wc.Size = 1
            Case "bigint" : wc.Kind = Wire.Int : wc.Size = 8
            Case "bit" : wc.Kind = Wire.Bit
            Case "decimal", "numeric", "dec"
                wc.Kind = Wire.Dec
                wc.Precision = If(args.Length >= 1, Math.Min(38, args(0)), 18)
                wc.Scale = If(args.Length >= 2, args(1), 0)
            Case "money" : wc.Kind = Wire.Dec : wc.Precision = 19 : wc.Scale = 4
            Case "smallmoney" : wc.Kind = Wire.Dec : wc.Precision = 10 : wc.Scale = 4
            Case "float", "double" : wc.Kind = Wire.Float : wc.Size = 8
            Case "real" : wc.Kind = Wire.Float : wc.Size = 4
            ' Every date or time column goes out as datetime, money as decimal and
            ' uniqueidentifier as nvarchar, while SQL Server sends each in its own wire type.
            Case "date", "datetime", "smalldatetime", "datetime2", "datetimeoffset" : wc.Kind = Wire.Stamp
            Case "char", "nchar", "varchar", "nvarchar", "text", "ntext", "sysname", "character", "uniqueidentifier"
                wc.Kind = Wire.Text
                Dim b = BaseType(declType)
                If (b = "char" OrElse b = "nchar" OrElse b = "character") AndAlso args.Length >= 1 Then wc.Pad = args(0)
            Case Else
                FromValues(wc, rows, c)
        End Select
        If wc.Kind = Wire.Dec Then wc.Size = If(wc.Precision <= 9, 5, If(wc.Precision <= 19, 9, If(wc.Precision <= 28, 13, 17)))
        If wc.Kind = Wire.Text Then
            For Each row In rows
                If Not IsNull(row(c)) AndAlso ToText(row(c)).Length > 4000 Then wc.Plp = True
            Next
        End If
        Return wc
    End Function

    ''' <summary>An expression column without a declared type: integer → int (bigint when too big), real → float,
    ''' text → nvarchar (dates in text stay text).</summary>
    Private Shared Sub FromValues(wc As WireCol, rows As List(Of Object()), c As Integer)
        Dim ints = 0, reals = 0, texts = 0, decs = 0, dates = 0, bits = 0, scale = 0
        Dim big = False
        For Each row In rows
            Dim v = row(c)
            If IsNull(v) Then Continue For
            If TypeOf v Is Long OrElse TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Byte Then
                ints += 1
                Dim l = Convert.ToInt64(v)
                If l > Integer.MaxValue OrElse l < Integer.MinValue Then big = True
            ElseIf TypeOf v Is Double OrElse TypeOf v Is Single Then
                reals += 1
            ElseIf TypeOf v Is Decimal Then
                decs += 1
                scale = Math.Max(scale, (Decimal.GetBits(CDec(v))(3) >> 16) And &HFF)
            ElseIf TypeOf v Is DateTime Then
                dates += 1
            ElseIf TypeOf v Is Boolean Then
                bits += 1
            Else
                texts += 1
            End If
        Next
        If texts > 0 OrElse (dates > 0 AndAlso dates < ints + reals + decs + bits + dates) Then
            wc.Kind = Wire.Text
        ElseIf dates > 0 Then
            wc.Kind = Wire.Stamp
        ElseIf reals > 0 Then
            wc.Kind = Wire.Float
            wc.Size = 8
        ElseIf decs > 0 Then
            wc.Kind = Wire.Dec
            wc.Precision = 38
            wc.Scale = scale
        ElseIf bits > 0 AndAlso ints = 0 Then
            wc.Kind = Wire.Bit
        Else
            wc.Kind = Wire.Int
            wc.Size = If(big, 8, 4)
        End If
    End Sub

    Private Shared Function ToLong(v As Object) As Long?
        If IsNull(v) Then Return Nothing
        Try
            If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
            If TypeOf v Is String Then Return CLng(Math.Round(Double.Parse(CStr(v), Globalization.CultureInfo.InvariantCulture)))
            If TypeOf v Is Double OrElse TypeOf v Is Decimal OrElse TypeOf v Is Single Then Return CLng(Math.Round(Convert.ToDouble(v)))
            Return Convert.ToInt64(v)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Private Shared Function ToDouble(v As Object) As Double?
        If IsNull(v) Then Return Nothing
        Try
            If TypeOf v Is Boolean Then Return If(CBool(v), 1.0, 0.0)
            Return Convert.ToDouble(v, Globalization.CultureInfo.InvariantCulture)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Private Shared Function ToText(v As Object) As String
        If TypeOf v Is String Then Return CStr(v)
        If TypeOf v Is DateTime Then Return TsqlDates.Format(CDate(v))
        If TypeOf v Is Double Then Return CDbl(v).ToString("R", Globalization.CultureInfo.InvariantCulture)
        If TypeOf v Is Boolean Then Return If(CBool(v), "1", "0")
        If TypeOf v Is Byte() Then Return BitConverter.ToString(CType(v, Byte())).Replace("-", "")
        Return Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)
    End Function

    Private Sub WriteValue(wc As WireCol, v As Object)
        Select Case wc.Kind
            Case Wire.Int
                Dim l = ToLong(v)
                If Not l.HasValue Then
                    w.Write(CByte(0))
                    Return
                End If
                w.Write(CByte(wc.Size))
                Select Case wc.Size
                    Case 1 : w.Write(CByte(l.Value And &HFF))
                    Case 2 : w.Write(CShort(l.Value))
                    Case 4 : w.Write(CInt(l.Value))
                    Case Else : w.Write(l.Value)
                End Select
            Case Wire.Bit
                Dim l = ToLong(v)
                If Not l.HasValue Then
                    w.Write(CByte(0))
                    Return
                End If
                w.Write(CByte(1))
                w.Write(CByte(If(l.Value <> 0, 1, 0)))
            Case Wire.Float
                Dim d = ToDouble(v)
                If Not d.HasValue Then
                    w.Write(CByte(0))
                    Return
                End If
                w.Write(CByte(wc.Size))
                If wc.Size = 4 Then w.Write(CSng(d.Value)) Else w.Write(d.Value)
            Case Wire.Dec
                Dim bytes = DecimalBytes(v, wc)
                If bytes Is Nothing Then
                    w.Write(CByte(0))
                    Return
                End If
                w.Write(CByte(wc.Size))
                w.Write(bytes)
            Case Wire.Stamp
                Dim d As DateTime? = Nothing
                Try
                    d = TsqlDates.Parse(v)
                Catch ex As FormatException
                End Try
                If Not d.HasValue Then
                    w.Write(CByte(0))
                    Return
                End If
                Dim days = (d.Value.Date - New DateTime(1900, 1, 1)).Days
                Dim ticks = CLng(Math.Round(d.Value.TimeOfDay.Ticks / 10000000.0 * 300))
                If ticks >= 25920000 Then
                    days += 1
                    ticks = 0
                End If
                w.Write(CByte(8))
                w.Write(days)
                w.Write(CUInt(ticks))
            Case Wire.Text
                If IsNull(v) Then
                    If wc.Plp Then w.Write(&HFFFFFFFFFFFFFFFFUL) Else w.Write(CUShort(&HFFFF))
                    Return
                End If
                Dim s = ToText(v)
                If wc.Pad > 0 AndAlso s.Length < wc.Pad Then s = s.PadRight(wc.Pad)
                Dim b = Encoding.Unicode.GetBytes(s)
                If wc.Plp Then
                    w.Write(CULng(b.Length))
                    If b.Length > 0 Then
                        w.Write(b.Length)
                        w.Write(b)
                    End If
                    w.Write(0)
                Else
                    w.Write(CUShort(b.Length))
                    w.Write(b)
                End If
        End Select
    End Sub

    ''' <summary>Sign byte and magnitude of a decimal value at the column's scale; Nothing for NULL or what does not fit.</summary>
    Private Shared Function DecimalBytes(v As Object, wc As WireCol) As Byte()
        If IsNull(v) Then Return Nothing
        Dim d As Decimal
        Try
            If TypeOf v Is String Then
                d = Decimal.Parse(CStr(v), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture)
            ElseIf TypeOf v Is Boolean Then
                d = If(CBool(v), 1D, 0D)
            Else
                d = Convert.ToDecimal(v, Globalization.CultureInfo.InvariantCulture)
            End If
            d = Decimal.Round(d, wc.Scale, MidpointRounding.AwayFromZero)
            Dim unscaled = Decimal.Truncate(Math.Abs(d) * CDec(Math.Pow(10, wc.Scale)))
            Dim bits = Decimal.GetBits(unscaled)
            Dim out(wc.Size - 1) As Byte
            out(0) = CByte(If(d < 0, 0, 1))
            Dim mag(11) As Byte
            BitConverter.GetBytes(bits(0)).CopyTo(mag, 0)
            BitConverter.GetBytes(bits(1)).CopyTo(mag, 4)
            BitConverter.GetBytes(bits(2)).CopyTo(mag, 8)
            For i = 0 To 11
                If i < wc.Size - 1 Then
                    out(i + 1) = mag(i)
                ElseIf mag(i) <> 0 Then
                    Return Nothing
                End If
            Next
            Return out
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
End Class
