' SQL Server stand-in (not SQL Server itself): one client connection speaking TDS 7.4, the version
' Mono's managed System.Data.SqlClient asks for. Pre-login without encryption, a SQL login (any
' user and password is accepted; the login's database names the SQLite file), SQL batches, and RPC
' sp_executesql with typed parameters. Replies carry result sets, done tokens with row counts, and
' an error token when SQLite refuses a statement.
Imports System.Globalization

''' <summary>
''' Serves one client connection by reading a whole TDS message, handling it by type, and sending
''' the reply tokens split into packets. Login opens the Database that later batches and
''' sp_executesql calls run against, and Dispose releases it. PacketReader decodes incoming
''' parameters, and TokenWriter builds result sets, done tokens and error tokens.
''' </summary>
Friend Class TdsSession
    Implements IDisposable

    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private Shared ReadOnly BaseDate As New DateTime(1900, 1, 1)
    Private Const PacketSize As Integer = 4096
    Private ReadOnly stream As Stream
    Private ReadOnly dataFolder As String
    Private db As Database
    Private packetId As Byte

    Public Sub New(ByVal stream As Stream, ByVal dataFolder As String)
        Me.stream = stream
        Me.dataFolder = dataFolder
    End Sub

    Public Sub Run()
        Dim type As Byte
        Dim msg As Byte() = ReadMessage(type)
        While msg IsNot Nothing
            Dim out As New TokenWriter
            Select Case type
                Case &H12
                    ' VERSION 11.0.2100, ENCRYPTION not supported, INSTOPT ok, MARS off.
                    out.Raw({0, 0, 21, 0, 6, 1, 0, 27, 0, 1, 2, 0, 28, 0, 1, 4, 0, 29, 0, 1, &HFF, 11, 0, 8, &H34, 0, 0, 2, 0, 0})
                Case &H10
                    Login(msg, out)
                Case &H1
                    Dim rd As New PacketReader(msg)
                    rd.SkipAllHeaders()
                    Execute(rd.Text((msg.Length - rd.Pos) \ 2), Nothing, out, False)
                Case &H3
                    Rpc(msg, out)
                Case &H6
                    out.Done(&HFD, &H20, 0, 0)
                ' Any other request type gets an error here, a transaction manager request among
                ' them, whereas SQL Server serves those.
                Case Else
                    out.ErrorToken("The stand-in does not handle request type " & type & ".")
                    out.Done(&HFD, 2, 0, 0)
            End Select
            Send(out.ToArray)
            msg = ReadMessage(type)
        End While
    End Sub

    ''' <summary>
    ''' Any user name and password are accepted, unlike SQL Server, which refuses a login with
    ''' credentials it does not know; only the database name is read.
    ''' </summary>
    Private Sub Login(ByVal msg As Byte(), ByVal out As TokenWriter)
        Dim name As String = Encoding.Unicode.GetString(msg, BitConverter.ToUInt16(msg, 68), BitConverter.ToUInt16(msg, 70) * 2)
        If name = "" Then name = "master"
        Try
            db = New Database(dataFolder, name)
        Catch ex As Exception
            out.ErrorToken("Cannot open database """ & name & """ requested by the login. " & ex.Message)
            out.Done(&HFD, 2, 0, 0)
            Return
        End Try
        out.EnvChange(1, name, "master")
        out.U8(&HE3) : out.U16(8) : out.U8(7) : out.U8(5) : out.Raw(Collation) : out.U8(0)
        ' The packet size is always 4096, whatever the login asked for, whereas SQL Server grants
        ' the size the client requests.
        out.EnvChange(4, PacketSize.ToString, PacketSize.ToString)
        Dim ack As New TokenWriter
        ack.U8(1) : ack.Raw({&H74, 0, 0, 4}) : ack.BText("SqlServerStandIn") : ack.Raw({11, 0, 8, &H34})
        out.U8(&HAD) : out.U16(ack.Length) : out.Raw(ack.ToArray)
        out.Done(&HFD, 0, 0, 0)
    End Sub

    Private Sub Rpc(ByVal msg As Byte(), ByVal out As TokenWriter)
        Dim rd As New PacketReader(msg)
        rd.SkipAllHeaders()
        Dim nameLength As Integer = rd.U16
        Dim proc As String = If(nameLength = &HFFFF, If(rd.U16 = 10, "sp_executesql", "?"), rd.Text(nameLength))
        rd.U16()
        Dim names As New List(Of String)
        Dim values As New List(Of Object)
        While rd.Pos < msg.Length
            names.Add(rd.Text(rd.U8).ToLowerInvariant)
            rd.U8()
            values.Add(rd.Value)
        End While
        ' Only sp_executesql runs, while SQL Server runs any stored procedure, whether it is named
        ' or given by procedure ID.
        If Not proc.EndsWith("sp_executesql", StringComparison.OrdinalIgnoreCase) OrElse values.Count = 0 Then
            out.ErrorToken("The stand-in runs only sp_executesql, not " & proc & ".")
            out.Done(&HFE, 2, 0, 0)
            Return
        End If
        Dim params As New Dictionary(Of String, Object)
        For i As Integer = 2 To names.Count - 1
            params(names(i)) = values(i)
        Next
        Execute(CStr(values(0)), params, out, True)
    End Sub

    ''' <summary>
    ''' Runs a batch (inProc False) or the statement of sp_executesql (inProc True): each
    ''' statement's rows and done token with its row count, then the final done token.
    ''' </summary>
    Private Sub Execute(ByVal sql As String, ByVal params As Dictionary(Of String, Object), ByVal out As TokenWriter, ByVal inProc As Boolean)
        Dim results As New List(Of StatementResult)
        Dim failure As String = Nothing
        Try
            If db Is Nothing Then Throw New InvalidOperationException("No database: log in first.")
            db.Run(sql, params, results)
        Catch ex As Exception
            failure = ex.Message
        End Try
        For i As Integer = 0 To results.Count - 1
            Dim r As StatementResult = results(i)
            If r.Columns.Count > 0 Then
                out.ColumnMetadata(r)
                For Each row As Object() In r.Rows
                    out.Row(r, row)
                Next
            End If
            Dim curCmd As Integer = Array.IndexOf({"SELECT", "?", "INSERT", "DELETE", "UPDATE"}, r.Verb)
            Dim status As Integer = If(i < results.Count - 1 OrElse inProc OrElse failure IsNot Nothing, 1, 0)
            If curCmd >= 0 Then status = status Or &H10
            out.Done(If(inProc, &HFF, &HFD), status, If(curCmd >= 0, &HC1 + curCmd, 0), r.Count)
        Next
        If failure IsNot Nothing Then
            out.ErrorToken(failure)
            out.Done(If(inProc, &HFE, &HFD), 2, 0, 0)
        ElseIf inProc Then
            out.U8(&H79) : out.I32(0)
            out.Done(&HFE, 0, 0, 0)
        ElseIf results.Count = 0 Then
            out.Done(&HFD, 0, 0, 0)
        End If
    End Sub

    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim data As New MemoryStream
        Dim header(7) As Byte
        Do
            If Not Fill(header) Then Return Nothing
            type = header(0)
            Dim body(header(2) * 256 + header(3) - 9) As Byte
            If Not Fill(body) Then Return Nothing
            data.Write(body, 0, body.Length)
        Loop Until (header(1) And 1) = 1
        Return data.ToArray
    End Function

    Private Function Fill(ByVal buffer As Byte()) As Boolean
        Dim got As Integer = 0
        While got < buffer.Length
            Dim n As Integer = stream.Read(buffer, got, buffer.Length - got)
            If n <= 0 Then Return False
            got += n
        End While
        Return True
    End Function

    Private Sub Send(ByVal data As Byte())
        Dim pos As Integer = 0
        Do
            Dim n As Integer = Math.Min(PacketSize - 8, data.Length - pos)
            Dim last As Boolean = pos + n = data.Length
            packetId = CByte((packetId + 1) And &HFF)
            Dim header As Byte() = {4, If(last, 1, 0), CByte((n + 8) >> 8), CByte((n + 8) And &HFF), 0, 0, packetId, 0}
            stream.Write(header, 0, 8)
            stream.Write(data, pos, n)
            pos += n
        Loop Until pos = data.Length
        stream.Flush()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If db IsNot Nothing Then db.Dispose()
    End Sub

    ''' <summary>Reads the parts of a client message.</summary>
    Private Class PacketReader
        Private ReadOnly data As Byte()
        Public Pos As Integer

        Public Sub New(ByVal data As Byte())
            Me.data = data
        End Sub

        Public Function U8() As Integer
            Pos += 1
            Return data(Pos - 1)
        End Function

        Public Function U16() As Integer
            Pos += 2
            Return BitConverter.ToUInt16(data, Pos - 2)
        End Function

        Public Function I32() As Integer
            Pos += 4
            Return BitConverter.ToInt32(data, Pos - 4)
        End Function

        Public Function Bytes(ByVal n As Integer) As Byte()
            Dim b(n - 1) As Byte
            Array.Copy(data, Pos, b, 0, n)
            Pos += n
            Return b
        End Function

        Public Function Text(ByVal chars As Integer) As String
            Return Encoding.Unicode.GetString(Bytes(chars * 2))
        End Function

        Public Sub SkipAllHeaders()
            Pos += BitConverter.ToInt32(data, Pos)
        End Sub

        ''' <summary>A parameter's TYPE_INFO and value, as the .NET value (DBNull for null).</summary>
        Public Function Value() As Object
            Dim type As Integer = U8()
            Select Case type
                Case &H26, &H68, &H6D, &H6E, &H6F
                    U8()
                    Dim n As Integer = U8()
                    If n = 0 Then Return DBNull.Value
                    Dim b As Byte() = Bytes(n)
                    Select Case type
                        Case &H26
                            Return If(n = 1, CLng(b(0)), If(n = 2, CLng(BitConverter.ToInt16(b, 0)), If(n = 4, CLng(BitConverter.ToInt32(b, 0)), BitConverter.ToInt64(b, 0))))
                        Case &H68
                            Return b(0) <> 0
                        Case &H6D
                            Return If(n = 4, CDbl(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
                        Case &H6E
                            Return If(n = 4, BitConverter.ToInt32(b, 0), (CLng(BitConverter.ToInt32(b, 0)) << 32) Or BitConverter.ToUInt32(b, 4)) / 10000D
                        Case Else
                            If n = 4 Then Return BaseDate.AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2))
                            Return BaseDate.AddDays(BitConverter.ToInt32(b, 0)).AddTicks(CLng(BitConverter.ToUInt32(b, 4) * 10000000.0 / 300))
                    End Select
                Case &H6A, &H6C
                    U8()
                    U8()
                    Dim scale As Integer = U8()
                    Dim n As Integer = U8()
                    If n = 0 Then Return DBNull.Value
                    Dim negative As Boolean = U8() = 0
                    Dim b(15) As Byte
                    Array.Copy(Bytes(n - 1), b, n - 1)
                    Return New Decimal(BitConverter.ToInt32(b, 0), BitConverter.ToInt32(b, 4), BitConverter.ToInt32(b, 8), negative, CByte(scale))
                Case &HE7, &HA7, &HEF, &HAF
                    Dim max As Integer = U16()
                    Bytes(5)
                    Dim b As Byte()
                    If max = &HFFFF Then
                        If BitConverter.ToInt64(Bytes(8), 0) = -1 Then Return DBNull.Value
                        Dim all As New MemoryStream
                        Dim chunk As Integer = I32()
                        While chunk > 0
                            all.Write(Bytes(chunk), 0, chunk)
                            chunk = I32()
                        End While
                        b = all.ToArray
                    Else
                        Dim n As Integer = U16()
                        If n = &HFFFF Then Return DBNull.Value
                        b = Bytes(n)
                    End If
                    Return If(type = &HE7 OrElse type = &HEF, Encoding.Unicode, Encoding.GetEncoding("iso-8859-1")).GetString(b)
            End Select
            ' Parameter types outside those above throw here, varbinary and date among them, while
            ' SQL Server accepts them.
            Throw New NotSupportedException("The stand-in does not take parameters of TDS type 0x" & type.ToString("X2") & ".")
        End Function
    End Class

    ''' <summary>Builds the tokens of a reply.</summary>
    Private Class TokenWriter
        Private ReadOnly buffer As New MemoryStream

        Public ReadOnly Property Length As Integer
            Get
                Return CInt(buffer.Length)
            End Get
        End Property

        Public Function ToArray() As Byte()
            Return buffer.ToArray
        End Function

        Public Sub Raw(ByVal b As Byte())
            buffer.Write(b, 0, b.Length)
        End Sub

        Public Sub U8(ByVal v As Integer)
            buffer.WriteByte(CByte(v And &HFF))
        End Sub

        Public Sub U16(ByVal v As Integer)
            Raw(BitConverter.GetBytes(CUShort(v And &HFFFF)))
        End Sub

        Public Sub I32(ByVal v As Integer)
            Raw(BitConverter.GetBytes(v))
        End Sub

        Public Sub BText(ByVal s As String)
            U8(s.Length)
            Raw(Encoding.Unicode.GetBytes(s))
        End Sub

        Public Sub EnvChange(ByVal type As Integer, ByVal newValue As String, ByVal oldValue As String)
            U8(&HE3)
            U16(3 + 2 * (newValue.Length + oldValue.Length))
            U8(type)
            BText(newValue)
            BText(oldValue)
        End Sub

        Public Sub Done(ByVal token As Integer, ByVal status As Integer, ByVal curCmd As Integer, ByVal count As Long)
            U8(token)
            U16(status)
            U16(curCmd)
            Raw(BitConverter.GetBytes(count))
        End Sub

        Public Sub ErrorToken(ByVal message As String)
            If message.Length > 4000 Then message = message.Substring(0, 4000)
            Dim server As String = "SqlServerStandIn"
            U8(&HAA)
            U16(4 + 1 + 1 + 2 + 2 * message.Length + 1 + 2 * server.Length + 1 + 4)
            ' Every error goes out as number 50000, state 1, severity 16, unlike SQL Server, which
            ' sends each failure's own number and severity.
            I32(50000)
            U8(1)
            U8(16)
            U16(message.Length)
            Raw(Encoding.Unicode.GetBytes(message))
            BText(server)
            BText("")
            I32(1)
        End Sub

        Public Sub ColumnMetadata(ByVal r As StatementResult)
            U8(&H81)
            U16(r.Columns.Count)
            For i As Integer = 0 To r.Columns.Count - 1
                ' Every column is sent with user type 0 and flagged nullable, while SQL Server
                ' reports each column's real nullability.
                I32(0)
                U16(1)
                Dim type As String = Database.TdsType(r.Types(i))
                Select Case type
                    Case "TINYINT", "SMALLINT", "INT", "BIGINT"
                        U8(&H26)
                        U8(Array.IndexOf({"TINYINT", "SMALLINT", "", "INT", "", "", "", "BIGINT"}, type) + 1)
                    Case "BIT"
                        U8(&H68) : U8(1)
                    Case "FLOAT"
                        U8(&H6D) : U8(8)
                    Case "MONEY"
                        U8(&H6E) : U8(8)
                    Case "DATETIME"
                        U8(&H6F) : U8(8)
                    Case "SMALLDATETIME"
                        U8(&H6F) : U8(4)
                    Case "DECIMAL"
                        Dim ps As Match = Regex.Match(r.Types(i), "\((\d+)\s*(?:,\s*(\d+))?\)")
                        U8(&H6A) : U8(17) : U8(If(ps.Success, CInt(ps.Groups(1).Value), 18)) : U8(If(ps.Groups(2).Success, CInt(ps.Groups(2).Value), 0))
                    Case Else
                        ' Any type not matched above goes out as nvarchar of 8000 bytes, while SQL
                        ' Server describes each column with its own type and length.
                        U8(&HE7) : U16(8000) : Raw(Collation)
                End Select
                BText(r.Columns(i))
            Next
        End Sub

        Public Sub Row(ByVal r As StatementResult, ByVal values As Object())
            U8(&HD1)
            For i As Integer = 0 To values.Length - 1
                Dim v As Object = values(i)
                Dim type As String = Database.TdsType(r.Types(i))
                Dim inv As CultureInfo = CultureInfo.InvariantCulture
                If IsDBNull(v) OrElse v Is Nothing Then
                    If type = "NVARCHAR" OrElse type = "" Then U16(&HFFFF) Else U8(0)
                    Continue For
                End If
                Select Case type
                    Case "TINYINT"
                        U8(1) : U8(Convert.ToByte(v, inv))
                    Case "SMALLINT"
                        U8(2) : Raw(BitConverter.GetBytes(Convert.ToInt16(v, inv)))
                    Case "INT"
                        U8(4) : I32(Convert.ToInt32(v, inv))
                    Case "BIGINT"
                        U8(8) : Raw(BitConverter.GetBytes(Convert.ToInt64(v, inv)))
                    Case "BIT"
                        U8(1) : U8(If(Convert.ToBoolean(v, inv), 1, 0))
                    Case "FLOAT"
                        U8(8) : Raw(BitConverter.GetBytes(Convert.ToDouble(v, inv)))
                    Case "MONEY"
                        Dim m As Long = CLng(Math.Round(Convert.ToDecimal(v, inv) * 10000D))
                        U8(8) : I32(CInt(m >> 32)) : Raw(BitConverter.GetBytes(CUInt(m And &HFFFFFFFFL)))
                    Case "DATETIME", "SMALLDATETIME"
                        Dim d As DateTime = If(TypeOf v Is DateTime, CDate(v), DateTime.Parse(CStr(v), inv))
                        Dim days As Integer = (d.Date - BaseDate).Days
                        If type = "DATETIME" Then
                            Dim t As Long = CLng(Math.Round(d.TimeOfDay.Ticks / (TimeSpan.TicksPerSecond / 300.0)))
                            If t >= 300L * 86400 Then days += 1 : t = 0
                            U8(8) : I32(days) : I32(CInt(t))
                        Else
                            Dim minutes As Integer = CInt(Math.Round(d.TimeOfDay.TotalMinutes))
                            If minutes >= 1440 Then days += 1 : minutes = 0
                            U8(4) : U16(days) : U16(minutes)
                        End If
                    Case "DECIMAL"
                        Dim ps As Match = Regex.Match(r.Types(i), ",\s*(\d+)\)")
                        Dim scaled As Decimal = Decimal.Truncate(Math.Abs(Convert.ToDecimal(v, inv)) * CDec(Math.Pow(10, If(ps.Success, CInt(ps.Groups(1).Value), 0))))
                        Dim bits As Integer() = Decimal.GetBits(scaled)
                        U8(17) : U8(If(Convert.ToDecimal(v, inv) < 0, 0, 1))
                        I32(bits(0)) : I32(bits(1)) : I32(bits(2)) : I32(0)
                    Case Else
                        Dim s As String = If(TypeOf v Is DateTime, CDate(v).ToString(Database.DateFormat, inv), Convert.ToString(v, inv))
                        U16(2 * s.Length) : Raw(Encoding.Unicode.GetBytes(s))
                End Select
            Next
        End Sub
    End Class

End Class
