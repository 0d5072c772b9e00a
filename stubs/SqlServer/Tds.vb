' Stand-in for SQL Server (not the vendor's code): as much of the TDS 7.4 protocol as System.Data.SqlClient
' needs: pre-login without encryption, login, SQL batches, RPC sp_executesql, result sets, row counts and
' errors. Each connection gets its own Engine.
Imports System.Net.Sockets

''' <summary>
''' Serves one client connection. Run reads each TDS message, with ReadMessage joining its packets,
''' and switches on the message type. It answers every request with one tabular-result message,
''' which Send cuts into packets. Login opens the Engine that later SQL batches and sp_executesql
''' calls run on. TokenReader decodes the RPC parameter values, and TokenWriter builds every reply
''' token.
''' </summary>
Public Class TdsSession
    ''' <summary>
    ''' Replies are cut at 4096 bytes whatever packet size the client asked for at login, and no
    ''' packet-size change is reported, whereas SQL Server acknowledges the negotiated size.
    ''' </summary>
    Private Const PacketSize As Integer = 4096
    Private ReadOnly stream As NetworkStream
    Private ReadOnly dataFolder As String
    Private engine As Engine

    Public Sub New(client As TcpClient, dataFolder As String)
        stream = client.GetStream()
        Me.dataFolder = dataFolder
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Byte
                Dim message = ReadMessage(type)
                If message Is Nothing Then Exit Do
                Select Case type
                    Case &H12 : Send(&H4, PreLoginResponse())
                    Case &H10 : Send(&H4, Login(message))
                    Case &H1 : Send(&H4, Respond(SqlBatch(message), Nothing, False))
                    Case &H3 : Send(&H4, Rpc(message))
                    ' An attention gets only a DONE with the attention-acknowledged flag. Each
                    ' request here has run to completion before the next is read, so nothing is
                    ' cancelled, unlike SQL Server, which stops the running batch.
                    Case &H6 : Send(&H4, Done(&HFD, &H20, 0, 0))
                    ' Other request types get an error here, including the transaction-manager
                    ' request that SqlClient sends for BeginTransaction; SQL Server would serve
                    ' them.
                    Case Else : Send(&H4, Respond(Nothing, "Unsupported request type " & type, False))
                End Select
            Loop
        Catch ex As IOException
        Finally
            If engine IsNot Nothing Then engine.Dispose()
            stream.Dispose()
        End Try
    End Sub

    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim message As New MemoryStream
        Dim header(7) As Byte
        Do
            If Not ReadExactly(header) Then Return Nothing
            type = header(0)
            Dim body((header(2) * 256 + header(3)) - 9) As Byte
            If Not ReadExactly(body) Then Return Nothing
            message.Write(body, 0, body.Length)
        Loop Until (header(1) And 1) = 1
        Return message.ToArray()
    End Function

    Private Function ReadExactly(buffer As Byte()) As Boolean
        Dim read = 0
        While read < buffer.Length
            Dim n = stream.Read(buffer, read, buffer.Length - read)
            If n = 0 Then Return False
            read += n
        End While
        Return True
    End Function

    Private Sub Send(type As Byte, payload As Byte())
        Dim offset = 0
        Dim packetId As Byte = 1
        Do
            Dim size = Math.Min(PacketSize - 8, payload.Length - offset)
            Dim last = offset + size >= payload.Length
            Dim packet(size + 7) As Byte
            packet(0) = type
            packet(1) = If(last, CByte(1), CByte(0))
            packet(2) = CByte((size + 8) >> 8)
            packet(3) = CByte((size + 8) And &HFF)
            packet(6) = packetId
            Array.Copy(payload, offset, packet, 8, size)
            stream.Write(packet, 0, packet.Length)
            offset += size
            packetId = CByte((packetId + 1) And &HFF)
            If last Then Exit Do
        Loop
    End Sub

    Private Shared Function PreLoginResponse() As Byte()
        ' VERSION, ENCRYPTION (not supported), INSTOPT, MARS, then the terminator and the data.
        Dim w As New TokenWriter
        Dim options = {({0, 6}), ({1, 1}), ({2, 1}), ({4, 1})}
        Dim offset = options.Length * 5 + 1
        For Each o In options
            w.Byte(CByte(o(0))) : w.UInt16BE(offset) : w.UInt16BE(o(1))
            offset += o(1)
        Next
        w.Byte(&HFF)
        w.Bytes({15, 0, 7, 208, 0, 0})
        w.Byte(2) : w.Byte(0) : w.Byte(0)
        Return w.ToArray()
    End Function

    ''' <summary>
    ''' Login reads only the database name; the user name and password are never checked, whereas
    ''' SQL Server rejects a login it cannot authenticate.
    ''' </summary>
    Private Function Login(message As Byte()) As Byte()
        Dim offset = BitConverter.ToUInt16(message, 68)
        Dim length = BitConverter.ToUInt16(message, 70)
        Dim database = Encoding.Unicode.GetString(message, offset, length * 2)
        If database = "" Then database = "master"
        engine = New Engine(dataFolder, database)
        Dim w As New TokenWriter
        Dim ack As New TokenWriter
        ack.Byte(1) : ack.Bytes({&H74, 0, 0, 4}) : ack.BVarChar("SQL Server stand-in") : ack.Bytes({15, 0, 7, 208})
        w.Byte(&HAD) : w.UInt16(ack.Length) : w.Bytes(ack.ToArray())
        EnvChange(w, 1, Encoding.Unicode.GetBytes(database), database.Length)
        EnvChange(w, 7, {9, 4, &HD0, 0, &H34}, 5)
        w.Bytes(Done(&HFD, 0, 0, 0))
        Return w.ToArray()
    End Function

    Private Shared Sub EnvChange(w As TokenWriter, type As Byte, value As Byte(), valueLength As Integer)
        w.Byte(&HE3) : w.UInt16(value.Length + 3) : w.Byte(type) : w.Byte(CByte(valueLength)) : w.Bytes(value) : w.Byte(0)
    End Sub

    Private Shared Function SkipAllHeaders(message As Byte()) As Integer
        Return CInt(BitConverter.ToUInt32(message, 0))
    End Function

    Private Shared Function SqlBatch(message As Byte()) As String
        Dim start = SkipAllHeaders(message)
        Return Encoding.Unicode.GetString(message, start, message.Length - start)
    End Function

    ''' <summary>sp_executesql: the statement, its parameter declarations, then the parameters' values.</summary>
    Private Function Rpc(message As Byte()) As Byte()
        Dim r As New TokenReader(message, SkipAllHeaders(message))
        Dim nameLength = r.UInt16()
        ' Any procedure other than sp_executesql is refused, whether it is named or given by the
        ' well-known id 10, while SQL Server would run it.
        If nameLength = &HFFFF Then
            If r.UInt16() <> 10 Then Return Respond(Nothing, "Only sp_executesql is supported", True)
        ElseIf Not r.Chars(nameLength).Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            Return Respond(Nothing, "Only sp_executesql is supported", True)
        End If
        r.UInt16()
        Dim values As New List(Of KeyValuePair(Of String, Object))
        While Not r.AtEnd
            Dim name = r.Chars(r.Byte())
            r.Byte()
            values.Add(New KeyValuePair(Of String, Object)(name, r.TypedValue()))
        End While
        Dim parameters As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        For Each value In values.Skip(2)
            parameters(value.Key) = value.Value
        Next
        Return Respond(CStr(values(0).Value), Nothing, True, parameters)
    End Function

    ''' <summary>Runs the batch and writes its results, or the error that stopped it.</summary>
    Private Function Respond(sql As String, errorText As String, isRpc As Boolean, Optional parameters As Dictionary(Of String, Object) = Nothing) As Byte()
        Dim w As New TokenWriter
        Dim doneToken As Byte = If(isRpc, CByte(&HFF), CByte(&HFD))
        If errorText Is Nothing Then
            Try
                For Each result In engine.Execute(sql, If(parameters, New Dictionary(Of String, Object)))
                    If result.HasRows Then w.ResultSet(result)
                    w.Bytes(Done(doneToken, &H11, CurCmd(result.Verb), result.RowCount))
                Next
            Catch ex As Exception
                errorText = ex.Message
            End Try
        End If
        If errorText IsNot Nothing Then w.Error(errorText)
        If isRpc Then
            w.Byte(&H79) : w.Int32(If(errorText Is Nothing, 0, 1))
            w.Bytes(Done(&HFE, If(errorText Is Nothing, 0, 2), &HE0, 0))
        Else
            w.Bytes(Done(&HFD, If(errorText Is Nothing, 0, 2), 0, 0))
        End If
        Return w.ToArray()
    End Function

    Private Shared Function CurCmd(verb As String) As Integer
        Select Case verb
            Case "SELECT" : Return &HC1
            Case "INSERT" : Return &HC3
            Case "DELETE" : Return &HC4
            Case "UPDATE" : Return &HC5
            Case Else : Return &HC6
        End Select
    End Function

    Private Shared Function Done(token As Byte, status As Integer, curCmd As Integer, rowCount As Long) As Byte()
        Dim w As New TokenWriter
        w.Byte(token) : w.UInt16(status) : w.UInt16(curCmd) : w.Bytes(BitConverter.GetBytes(rowCount))
        Return w.ToArray()
    End Function
End Class

Public Class TokenReader
    Private ReadOnly data As Byte()
    Private position As Integer

    Public Sub New(data As Byte(), start As Integer)
        Me.data = data
        position = start
    End Sub

    Public ReadOnly Property AtEnd As Boolean
        Get
            Return position >= data.Length
        End Get
    End Property

    Public Function [Byte]() As Byte
        position += 1
        Return data(position - 1)
    End Function

    Public Function UInt16() As Integer
        position += 2
        Return BitConverter.ToUInt16(data, position - 2)
    End Function

    Public Function Take(count As Integer) As Byte()
        Dim result(count - 1) As Byte
        Array.Copy(data, position, result, 0, count)
        position += count
        Return result
    End Function

    Public Function Chars(count As Integer) As String
        Return Encoding.Unicode.GetString(Take(count * 2))
    End Function

    ''' <summary>A parameter's TYPE_INFO and value, for the types that SqlClient's AddWithValue sends.</summary>
    Public Function TypedValue() As Object
        Dim type = [Byte]()
        Select Case type
            Case &HE7, &HA7, &HEF, &HAF
                Dim maxLength = UInt16()
                Take(5)
                Dim bytes = If(maxLength = &HFFFF, Plp(), Sized(UInt16(), &HFFFF))
                If bytes Is Nothing Then Return Nothing
                Return If(type = &HE7 OrElse type = &HEF, Encoding.Unicode.GetString(bytes), Encoding.Default.GetString(bytes))
            Case &H63, &H23
                Take(4) : Take(5)
                Dim bytes = Sized(CInt(BitConverter.ToUInt32(Take(4), 0)), -1)
                If bytes Is Nothing Then Return Nothing
                Return If(type = &H63, Encoding.Unicode.GetString(bytes), Encoding.Default.GetString(bytes))
            Case &H26, &H68, &H6D
                [Byte]()
                Dim bytes = Sized([Byte](), 0)
                If bytes Is Nothing Then Return Nothing
                If type = &H68 Then Return bytes(0) <> 0
                If type = &H6D Then Return If(bytes.Length = 4, CDbl(BitConverter.ToSingle(bytes, 0)), BitConverter.ToDouble(bytes, 0))
                Select Case bytes.Length
                    Case 1 : Return CInt(bytes(0))
                    Case 2 : Return CInt(BitConverter.ToInt16(bytes, 0))
                    Case 4 : Return BitConverter.ToInt32(bytes, 0)
                    Case Else : Return BitConverter.ToInt64(bytes, 0)
                End Select
            Case &HA5, &HAD
                Dim maxLength = UInt16()
                Return If(maxLength = &HFFFF, Plp(), Sized(UInt16(), &HFFFF))
            Case Else
                Throw New NotSupportedException("Parameter type 0x" & type.ToString("X2") & " is not supported")
        End Select
    End Function

    Private Function Sized(length As Integer, nullLength As Integer) As Byte()
        Return If(length = nullLength, Nothing, Take(length))
    End Function

    Private Function Plp() As Byte()
        Dim total = BitConverter.ToUInt64(Take(8), 0)
        If total = &HFFFFFFFFFFFFFFFFUL Then Return Nothing
        Dim result As New MemoryStream
        Do
            Dim chunk = CInt(BitConverter.ToUInt32(Take(4), 0))
            If chunk = 0 Then Exit Do
            Dim bytes = Take(chunk)
            result.Write(bytes, 0, chunk)
        Loop
        Return result.ToArray()
    End Function
End Class

Public Class TokenWriter
    Private ReadOnly buffer As New MemoryStream

    Public ReadOnly Property Length As Integer
        Get
            Return CInt(buffer.Length)
        End Get
    End Property

    Public Function ToArray() As Byte()
        Return buffer.ToArray()
    End Function

    Public Sub [Byte](value As Byte)
        buffer.WriteByte(value)
    End Sub

    Public Sub Bytes(value As Byte())
        buffer.Write(value, 0, value.Length)
    End Sub

    Public Sub UInt16(value As Integer)
        Bytes(BitConverter.GetBytes(CUShort(value)))
    End Sub

    Public Sub UInt16BE(value As Integer)
        [Byte](CByte(value >> 8)) : [Byte](CByte(value And &HFF))
    End Sub

    Public Sub Int32(value As Integer)
        Bytes(BitConverter.GetBytes(value))
    End Sub

    Public Sub BVarChar(value As String)
        [Byte](CByte(value.Length)) : Bytes(Encoding.Unicode.GetBytes(value))
    End Sub

    Public Sub [Error](message As String)
        Dim body As New TokenWriter
        ' Every error goes out as number 50000, severity 16, state 1, where SQL Server sends the
        ' number and severity of the actual failure.
        body.Int32(50000) : body.Byte(1) : body.Byte(16)
        body.UInt16(message.Length) : body.Bytes(Encoding.Unicode.GetBytes(message))
        body.BVarChar("SQL Server stand-in") : body.BVarChar("") : body.Int32(1)
        [Byte](&HAA) : UInt16(body.Length) : Bytes(body.ToArray())
    End Sub

    Private Enum Kind
        Int
        BigInt
        Float
        Bit
        Text
        LongText
    End Enum

    ''' <summary>COLMETADATA and a ROW a row; each column's type is the widest that its values need.</summary>
    Public Sub ResultSet(result As StatementResult)
        Dim kinds(result.Columns.Length - 1) As Kind
        For i = 0 To kinds.Length - 1
            Dim column = i
            Dim values = result.Rows.Select(Function(r) r(column)).Where(Function(v) v IsNot Nothing).ToList()
            Dim types = If(values.Count = 0, {result.ColumnTypes(column)}, values.Select(Function(v) v.GetType()).Distinct().ToArray())
            kinds(column) = KindOf(types, values)
        Next
        [Byte](&H81) : UInt16(kinds.Length)
        For i = 0 To kinds.Length - 1
            Int32(0) : UInt16(1)
            Select Case kinds(i)
                Case Kind.Int : [Byte](&H26) : [Byte](4)
                Case Kind.BigInt : [Byte](&H26) : [Byte](8)
                Case Kind.Float : [Byte](&H6D) : [Byte](8)
                Case Kind.Bit : [Byte](&H68) : [Byte](1)
                Case Else : [Byte](&HE7) : UInt16(If(kinds(i) = Kind.LongText, &HFFFF, 8000)) : Bytes({9, 4, &HD0, 0, &H34})
            End Select
            BVarChar(result.Columns(i))
        Next
        For Each row In result.Rows
            [Byte](&HD1)
            For i = 0 To kinds.Length - 1
                Value(kinds(i), row(i))
            Next
        Next
    End Sub

    Private Shared Function KindOf(types As Type(), values As List(Of Object)) As Kind
        If types.All(Function(t) t Is GetType(Boolean)) Then Return Kind.Bit
        If types.All(Function(t) t Is GetType(Integer) OrElse t Is GetType(Short) OrElse t Is GetType(Byte)) Then Return Kind.Int
        If types.All(Function(t) t Is GetType(Integer) OrElse t Is GetType(Long) OrElse t Is GetType(Short) OrElse t Is GetType(Byte)) Then Return Kind.BigInt
        If types.All(Function(t) t Is GetType(Double) OrElse t Is GetType(Single) OrElse t Is GetType(Decimal) OrElse t Is GetType(Long) OrElse t Is GetType(Integer)) Then Return Kind.Float
        Return If(values.Any(Function(v) Convert.ToString(v).Length > 4000), Kind.LongText, Kind.Text)
    End Function

    Private Sub Value(kind As Kind, v As Object)
        Select Case kind
            Case Kind.Int, Kind.BigInt, Kind.Float, Kind.Bit
                If v Is Nothing Then [Byte](0) : Return
                Select Case kind
                    Case Kind.Int : [Byte](4) : Int32(Convert.ToInt32(v))
                    Case Kind.BigInt : [Byte](8) : Bytes(BitConverter.GetBytes(Convert.ToInt64(v)))
                    Case Kind.Float : [Byte](8) : Bytes(BitConverter.GetBytes(Convert.ToDouble(v)))
                    Case Kind.Bit : [Byte](1) : [Byte](If(CBool(v), CByte(1), CByte(0)))
                End Select
            Case Kind.LongText
                If v Is Nothing Then Bytes(BitConverter.GetBytes(&HFFFFFFFFFFFFFFFFUL)) : Return
                Dim text = Encoding.Unicode.GetBytes(Convert.ToString(v))
                Bytes(BitConverter.GetBytes(CULng(text.Length))) : Int32(text.Length) : Bytes(text) : Int32(0)
            Case Else
                If v Is Nothing Then UInt16(&HFFFF) : Return
                Dim text = Encoding.Unicode.GetBytes(Convert.ToString(v, Globalization.CultureInfo.InvariantCulture))
                UInt16(text.Length) : Bytes(text)
        End Select
    End Sub
End Class
