' Stands in for SQL Server's network side: the TDS 7.4 messages that System.Data.SqlClient exchanges with it.

Imports System.Net.Sockets

Public Class TdsSession
    Private ReadOnly Client As TcpClient
    Private ReadOnly Net As NetworkStream
    Private ReadOnly Out As New MemoryStream
    Private PacketSize As Integer = 4096
    Private Db As SqlDb
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Public Sub New(ByVal Client As TcpClient)
        Me.Client = Client
        Net = Client.GetStream
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Integer
                Dim data As Byte() = ReadMessage(type)
                If data Is Nothing Then Exit Do
                Select Case type
                    Case &H12 : PreLogin()
                    Case &H10 : Login(data)
                    Case &H1 : Execute(False, data)
                    Case &H3 : Execute(True, data)
                    Case &H6 : Done(&HFD, &H20, 0, 0)
                    Case Else : Fail("Unsupported TDS message " & type)
                End Select
                Send()
            Loop
        Catch ex As Exception
            If Not TypeOf ex Is IOException Then Console.Error.WriteLine(ex)
        Finally
            If Db IsNot Nothing Then Db.Dispose()
            Client.Close()
        End Try
    End Sub

    ''' <summary>One client message: the packets up to the one with status bit 0x01. Nothing at the end of the stream.</summary>
    Private Function ReadMessage(ByRef Type As Integer) As Byte()
        Dim msg As New MemoryStream
        Dim head(7) As Byte
        Do
            If Not ReadAll(head) Then Return Nothing
            Type = head(0)
            Dim body((head(2) * 256 + head(3)) - 9) As Byte
            If Not ReadAll(body) Then Return Nothing
            msg.Write(body, 0, body.Length)
        Loop Until (head(1) And 1) = 1
        Return msg.ToArray
    End Function

    Private Function ReadAll(ByVal buf As Byte()) As Boolean
        Dim n As Integer = 0
        While n < buf.Length
            Dim k As Integer = Net.Read(buf, n, buf.Length - n)
            If k = 0 Then Return False
            n += k
        End While
        Return True
    End Function

    ''' <summary>Sends the tokens written so far as one reply, in packets of the client's size.</summary>
    Private Sub Send()
        Dim data As Byte() = Out.ToArray
        Out.SetLength(0)
        Dim pos As Integer = 0, id As Integer = 1
        Do
            Dim n As Integer = Math.Min(PacketSize - 8, data.Length - pos)
            Dim len As Integer = n + 8
            Net.Write(New Byte() {4, If(pos + n >= data.Length, 1, 0), CByte(len >> 8), CByte(len And 255), 0, 0, CByte(id And 255), 0}, 0, 8)
            Net.Write(data, pos, n)
            pos += n : id += 1
        Loop While pos < data.Length
    End Sub

#Region "Token writing"
    Private Sub W(ByVal ParamArray b As Byte())
        Out.Write(b, 0, b.Length)
    End Sub
    Private Sub W16(ByVal v As Integer)
        W(BitConverter.GetBytes(CUShort(v And &HFFFF)))
    End Sub
    Private Sub W32(ByVal v As Integer)
        W(BitConverter.GetBytes(v))
    End Sub
    Private Sub W64(ByVal v As Long)
        W(BitConverter.GetBytes(v))
    End Sub
    ''' <summary>B_VARCHAR: a length in characters (byte) and UTF-16 text.</summary>
    Private Shared Function BStr(ByVal s As String) As Byte()
        Return New Byte() {CByte(s.Length)}.Concat(Encoding.Unicode.GetBytes(s)).ToArray
    End Function

    ''' <summary>A token with a 2-byte length before its body.</summary>
    Private Sub Token(ByVal Type As Byte, ByVal Body As IEnumerable(Of Byte))
        Dim b As Byte() = Body.ToArray
        W(Type) : W16(b.Length) : W(b)
    End Sub

    Private Sub Done(ByVal Type As Byte, ByVal Status As Integer, ByVal CurCmd As Integer, ByVal Count As Long)
        W(Type) : W16(Status) : W16(CurCmd) : W64(Count)
    End Sub

    Private Sub Fail(ByVal Message As String, Optional ByVal Number As Integer = 50000, Optional ByVal Proc As Boolean = False)
        Dim msg As Byte() = Encoding.Unicode.GetBytes(Message)
        Token(&HAA, BitConverter.GetBytes(Number).Concat({CByte(1), CByte(16)}).Concat(BitConverter.GetBytes(CUShort(Message.Length))).Concat(msg) _
              .Concat(BStr("SqlServer")).Concat(BStr("")).Concat(BitConverter.GetBytes(1)))
        Done(If(Proc, &HFE, &HFD), 2, 0, 0)
    End Sub
#End Region

    Private Sub PreLogin()
        ' VERSION, ENCRYPTION (0x02: not supported, so the client does not start TLS), INSTOPT, MARS.
        W(0, 0, 21, 0, 6, 1, 0, 27, 0, 1, 2, 0, 28, 0, 1, 4, 0, 29, 0, 1, &HFF)
        W(15, 0, 7, &HD0, 0, 0, 2, 0, 0)
    End Sub

    Private Sub Login(ByVal data As Byte())
        PacketSize = BitConverter.ToInt32(data, 8)
        Dim name As String = Encoding.Unicode.GetString(data, BitConverter.ToUInt16(data, 68), BitConverter.ToUInt16(data, 70) * 2)
        Dim file As String = Path.Combine(DataDir, name & ".db")
        ' Only the database name in the login is checked, against a .db file in DataDir; the user
        ' name and password the login carries are never read, whereas SQL Server authenticates
        ' them and fails the login when they do not match.
        If name = "" OrElse Not IO.File.Exists(file) Then
            Fail("Cannot open database """ & name & """ requested by the login. The login failed.", 18456)
            Return
        End If
        Db = New SqlDb(file)
        Token(&HE3, {CByte(1)}.Concat(BStr(name)).Concat(BStr("master")))
        Token(&HE3, New Byte() {7, 5}.Concat(Collation).Concat({CByte(0)}))
        Token(&HAD, New Byte() {1, &H74, 0, 0, 4}.Concat(BStr("SqlServer")).Concat({CByte(15), CByte(0), CByte(7), CByte(&HD0)}))
        Done(&HFD, 0, 0, 0)
    End Sub

    ''' <summary>A SQL batch, or an RPC: sp_executesql (a text with parameters), sp_databases or a procedure of the procedures folder.</summary>
    Private Sub Execute(ByVal IsRpc As Boolean, ByVal data As Byte())
        Try
            Dim pos As Integer = BitConverter.ToInt32(data, 0)
            If Not IsRpc Then
                WriteResults(Db.Run(Encoding.Unicode.GetString(data, pos, data.Length - pos), New Dictionary(Of String, Object)), False)
                Return
            End If
            Dim name As String
            Dim len As Integer = BitConverter.ToUInt16(data, pos)
            If len = &HFFFF Then
                ' Of the well-known procedure IDs an RPC may send in place of a name, only 10
                ' (sp_executesql) is recognised here; SQL Server runs the others too, while here
                ' they become a name such as "proc 12" that no file matches.
                name = If(BitConverter.ToUInt16(data, pos + 2) = 10, "sp_executesql", "proc " & BitConverter.ToUInt16(data, pos + 2))
                pos += 4
            Else
                name = Encoding.Unicode.GetString(data, pos + 2, len * 2)
                pos += 2 + len * 2
            End If
            name = Regex.Replace(name, "^(\[?\w+\]?\.)*\[?|\]$", "")
            pos += 2
            Dim prm As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
            Dim values As New List(Of Object)
            While pos < data.Length AndAlso data(pos) < &H80
                Dim pname As String = Encoding.Unicode.GetString(data, pos + 1, data(pos) * 2)
                pos += 2 + data(pos) * 2
                Dim v As Object = ReadValue(data, pos)
                values.Add(v)
                If pname <> "" Then prm(pname) = v
            End While
            Dim results As List(Of Result)
            If name.ToLowerInvariant = "sp_executesql" Then
                ' The statement is taken by position as the first value, and the @params
                ' declarations are thrown away, so parameter types come only from the values sent;
                ' SQL Server parses @params.
                prm.Remove("@stmt") : prm.Remove("@params")
                results = Db.Run(CStr(values(0)), prm)
            ElseIf name.ToLowerInvariant = "sp_databases" Then
                results = New List(Of Result) From {SqlDb.Databases}
            ElseIf File.Exists(Path.Combine(ProcDir, name & ".sql")) Then
                results = Db.Run(File.ReadAllText(Path.Combine(ProcDir, name & ".sql")), prm)
            Else
                Fail("Could not find stored procedure '" & name & "'.", 2812, True)
                Return
            End If
            WriteResults(results, True)
        Catch ex As Exception When Not TypeOf ex Is IOException
            Fail(ex.Message.Replace(vbCr, "").Replace(vbLf, ": "), 50000, IsRpc)
        End Try
    End Sub

    ''' <summary>A parameter's TYPE_INFO and value, for the types SqlClient sends.</summary>
    Private Shared Function ReadValue(ByVal d As Byte(), ByRef p As Integer) As Object
        Dim type As Byte = d(p)
        Select Case type
            Case &H26, &H68, &H6D, &H6E, &H6F ' INTN, BITN, FLTN, MONEYN, DATETIMN
                Dim n As Integer = d(p + 2)
                p += 3 + n
                Dim q As Integer = p - n
                If n = 0 Then Return DBNull.Value
                Select Case type
                    Case &H26 : Return If(n = 1, d(q), If(n = 2, BitConverter.ToInt16(d, q), If(n = 4, BitConverter.ToInt32(d, q), BitConverter.ToInt64(d, q))))
                    Case &H68 : Return d(q) <> 0
                    Case &H6D : Return If(n = 4, CDbl(BitConverter.ToSingle(d, q)), BitConverter.ToDouble(d, q))
                    Case &H6E : Return If(n = 4, BitConverter.ToInt32(d, q), (CLng(BitConverter.ToInt32(d, q)) << 32) Or BitConverter.ToUInt32(d, q + 4)) / 10000D
                    Case Else
                        If n = 4 Then Return New Date(1900, 1, 1).AddDays(BitConverter.ToUInt16(d, q)).AddMinutes(BitConverter.ToUInt16(d, q + 2))
                        Return New Date(1900, 1, 1).AddDays(BitConverter.ToInt32(d, q)).AddMilliseconds(Math.Round(BitConverter.ToInt32(d, q + 4) / 0.3))
                End Select
            Case &H6A, &H6C ' DECIMALN, NUMERICN: sign byte, then the magnitude (little-endian)
                Dim scale As Byte = d(p + 3), n As Integer = d(p + 4)
                p += 5 + n
                If n = 0 Then Return DBNull.Value
                Dim m(15) As Byte
                Array.Copy(d, p - n + 1, m, 0, n - 1)
                Return New Decimal(BitConverter.ToInt32(m, 0), BitConverter.ToInt32(m, 4), BitConverter.ToInt32(m, 8), d(p - n) = 0, scale)
            Case &HE7, &HEF, &HA7, &HAF ' NVARCHAR, NCHAR, VARCHAR, CHAR (a max length of 0xFFFF sends the value in chunks)
                Dim enc As Encoding = If(type > &HE0, Encoding.Unicode, Encoding.GetEncoding(28591))
                Dim max As Integer = BitConverter.ToUInt16(d, p + 1)
                p += 8
                If max = &HFFFF Then
                    If BitConverter.ToInt64(d, p) = -1 Then p += 8 : Return DBNull.Value
                    p += 8
                    Dim s As New MemoryStream
                    Do
                        Dim n As Integer = BitConverter.ToInt32(d, p)
                        s.Write(d, p + 4, n)
                        p += 4 + n
                        If n = 0 Then Exit Do
                    Loop
                    Return enc.GetString(s.ToArray)
                End If
                Dim len As Integer = BitConverter.ToUInt16(d, p)
                p += 2
                If len = &HFFFF Then Return DBNull.Value
                p += len
                Return enc.GetString(d, p - len, len)
            Case &H63, &H23 ' NTEXT, TEXT (long texts): max length, collation, then a 4-byte length
                Dim len As Integer = BitConverter.ToInt32(d, p + 10)
                p += 14
                If len = -1 Then Return DBNull.Value
                p += len
                Return If(type = &H63, Encoding.Unicode, Encoding.GetEncoding(28591)).GetString(d, p - len, len)
            Case Else
                Throw New NotSupportedException("Parameter type 0x" & Hex(type) & " is not supported.")
        End Select
    End Function

    ''' <summary>Result sets and counts, closed by DONE tokens (DONEINPROC, RETURNSTATUS and DONEPROC for an RPC).</summary>
    Private Sub WriteResults(ByVal Results As List(Of Result), ByVal IsRpc As Boolean)
        For i As Integer = 0 To Results.Count - 1
            Dim r As Result = Results(i)
            Dim more As Integer = If(IsRpc OrElse i < Results.Count - 1, 1, 0)
            If r.Columns Is Nothing Then
                Done(If(IsRpc, &HFF, &HFD), &H10 Or more, 0, r.Count)
                Continue For
            End If
            W(&H81) : W16(r.Columns.Count)
            For Each c As Column In r.Columns
                ' Every column is described with user type 0 and flags 1 (nullable), whatever its
                ' source; SQL Server reports each column's own nullability and type.
                W32(0) : W16(1)
                Select Case c.Kind
                    Case ColKind.Int4 : W(&H26, 4)
                    Case ColKind.Int8 : W(&H26, 8)
                    Case ColKind.Bit : W(&H68, 1)
                    Case ColKind.Dec : W(&H6A, 17, 38, c.Scale)
                    Case ColKind.Flt : W(&H6D, 8)
                    Case ColKind.DateTime : W(&H6F, 8)
                    ' Every text column is announced as NVARCHAR with an 8000-byte maximum and the
                    ' fixed collation, whatever its declared type or length.
                    Case ColKind.Str : W(&HE7) : W16(8000) : W(Collation)
                End Select
                W(BStr(c.Name))
            Next
            For Each row As Object() In r.Rows
                W(&HD1)
                For k As Integer = 0 To row.Length - 1
                    WriteValue(r.Columns(k), row(k))
                Next
            Next
            Done(If(IsRpc, &HFF, &HFD), &H10 Or more, &HC1, r.Rows.Count)
        Next
        If IsRpc Then
            ' The RETURNSTATUS here is always 0; SQL Server sends the procedure's own return
            ' value.
            W(&H79) : W32(0)
            Done(&HFE, 0, 0, 0)
        ElseIf Results.Count = 0 Then
            Done(&HFD, 0, 0, 0)
        End If
    End Sub

    Private Sub WriteValue(ByVal c As Column, ByVal v As Object)
        If v Is Nothing OrElse IsDBNull(v) Then
            If c.Kind = ColKind.Str Then W16(&HFFFF) Else W(0)
            Return
        End If
        Select Case c.Kind
            Case ColKind.Int4 : W(4) : W32(Convert.ToInt32(v))
            Case ColKind.Int8 : W(8) : W64(Convert.ToInt64(v))
            Case ColKind.Bit : W(1, If(Convert.ToBoolean(v), 1, 0))
            Case ColKind.Flt : W(8) : W(BitConverter.GetBytes(Convert.ToDouble(v)))
            Case ColKind.Dec
                Dim x As Decimal = Convert.ToDecimal(v, CultureInfo.InvariantCulture)
                Dim bits As Integer() = Decimal.GetBits(Decimal.Truncate(Math.Abs(Math.Round(x, c.Scale)) * CDec(Math.Pow(10, c.Scale))))
                W(17, If(x < 0, 0, 1)) : W32(bits(0)) : W32(bits(1)) : W32(bits(2)) : W32(0)
            Case ColKind.DateTime
                Dim d As Date = If(TypeOf v Is Date, CDate(v), Date.Parse(CStr(v), CultureInfo.InvariantCulture))
                Dim days As Integer = (d.Date - New Date(1900, 1, 1)).Days
                Dim ticks As Long = CLng(Math.Round(d.TimeOfDay.Ticks * 3D / 100000D))
                If ticks >= 25920000 Then days += 1 : ticks = 0
                W(8) : W32(days) : W32(CInt(ticks))
            Case ColKind.Str
                Dim b As Byte() = Encoding.Unicode.GetBytes(Convert.ToString(v, CultureInfo.InvariantCulture))
                W16(b.Length) : W(b)
        End Select
    End Sub
End Class
