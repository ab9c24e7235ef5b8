' Stands in for SQL Server's query engine: runs the T-SQL that the program sends on one SQLite database file.

''' <summary>The TDS type a result column is sent as.</summary>
Public Enum ColKind
    Int4
    Int8
    Bit
    Dec
    Flt
    DateTime
    Str
End Enum

Public Class Column
    Public Name As String
    Public Kind As ColKind
    Public Scale As Byte = 4
End Class

''' <summary>A result set (Columns set) or the row count of the statements that changed rows.</summary>
Public Class Result
    Public Columns As List(Of Column)
    Public Rows As New List(Of Object())
    Public Count As Long
End Class

Public Class SqlDb
    Implements IDisposable

    Private ReadOnly Cn As SqliteConnection

    Public Sub New(ByVal File As String)
        Cn = New SqliteConnection("Data Source=" & File & ";Default Timeout=30")
        Cn.Open()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Cn.Dispose()
    End Sub

    Public Shared Sub RegisterFunctions()
        SqliteFunction.RegisterFunction(GetType(FarsiDate2))
        SqliteFunction.RegisterFunction(GetType(IsZero))
    End Sub

    ''' <summary>Turns the T-SQL that the program's SQL uses into SQLite.</summary>
    Public Shared Function Translate(ByVal Sql As String) As String
        Sql = Regex.Replace(Sql, "\bWITH\s*\(\s*NOLOCK\s*\)", " ", RegexOptions.IgnoreCase)
        Sql = Regex.Replace(Sql, "\[?\bdbo\]?\.", "", RegexOptions.IgnoreCase)
        ' SQL Server ends a number at a letter ("ControlID=102AND (...)"); SQLite needs the space.
        Sql = Regex.Replace(Sql, "(?<=[=<>\s]\d+)(?=(AND|OR)\b)", " ", RegexOptions.IgnoreCase)
        ' Convert(datetime, 'yyyy/MM/dd[ HH:mm[.ss]]', 111) becomes the stored text form of that date.
        Return Regex.Replace(Sql, "Convert\s*\(\s*datetime\s*,\s*'(\d+)/(\d+)/(\d+)(?:\s+(\d+):(\d+)(?:[:.](\d+))?)?[^']*'\s*,\s*111\s*\)",
            Function(m) String.Format("'{0:0000}-{1:00}-{2:00} {3:00}:{4:00}:{5:00}'", CInt(m.Groups(1).Value), CInt(m.Groups(2).Value), CInt(m.Groups(3).Value),
                                      Val(m.Groups(4).Value), Val(m.Groups(5).Value), Math.Min(59, Val(m.Groups(6).Value))), RegexOptions.IgnoreCase)
    End Function

    ''' <summary>Runs a text with @-parameters: one Result per result set, and one for the rows changed before it or at the end.</summary>
    Public Function Run(ByVal Sql As String, ByVal Params As Dictionary(Of String, Object)) As List(Of Result)
        Dim results As New List(Of Result)
        Using cmd As New SqliteCommand(Translate(Sql), Cn)
            For Each p In Params
                Dim v As Object = p.Value
                If TypeOf v Is Date Then v = CDate(v).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
                If TypeOf v Is Decimal Then v = CDbl(v)
                If TypeOf v Is Boolean Then v = If(CBool(v), 1L, 0L)
                cmd.Parameters.Add(New SqliteParameter(p.Key, v))
            Next
            Using r As SqliteDataReader = cmd.ExecuteReader()
                Dim counted As Integer = -1
                Do
                    If r.RecordsAffected > counted Then
                        results.Add(New Result With {.Count = r.RecordsAffected - Math.Max(counted, 0)})
                        counted = r.RecordsAffected
                    End If
                    If r.FieldCount = 0 Then Continue Do
                    Dim res As New Result With {.Columns = New List(Of Column)}
                    While r.Read()
                        Dim row(r.FieldCount - 1) As Object
                        r.GetValues(row)
                        res.Rows.Add(row)
                    End While
                    For i As Integer = 0 To r.FieldCount - 1
                        Dim k As Integer = i
                        res.Columns.Add(MakeColumn(r.GetName(i), r.GetDataTypeName(i), res.Rows.Select(Function(x) x(k)).Where(Function(x) Not IsDBNull(x)).ToList))
                    Next
                    results.Add(res)
                Loop While r.NextResult()
                If r.RecordsAffected > counted Then results.Add(New Result With {.Count = r.RecordsAffected - Math.Max(counted, 0)})
            End Using
        End Using
        Return results
    End Function

    ''' <summary>The column's TDS type from its declared SQLite type, else from its values.</summary>
    Private Shared Function MakeColumn(ByVal Name As String, ByVal DeclType As String, ByVal Values As List(Of Object)) As Column
        ' SQL Server names no expression without an alias: so SqlDataAdapter names it ColumnN, as it would there.
        Dim c As New Column With {.Name = If(Regex.IsMatch(Name, "^[\p{L}_][\w]*$"), Name, "")}
        Dim m As Match = Regex.Match(DeclType.ToLowerInvariant, "^(\w*)(?:\(\s*\d+\s*,\s*(\d+)\s*\))?")
        Select Case m.Groups(1).Value
            Case "bigint", "integer" : c.Kind = ColKind.Int8
            Case "int", "smallint", "tinyint" : c.Kind = ColKind.Int4
            Case "bit" : c.Kind = ColKind.Bit
            Case "decimal", "numeric", "money"
                c.Kind = ColKind.Dec
                If m.Groups(2).Success Then c.Scale = CByte(m.Groups(2).Value)
            Case "float", "real", "double" : c.Kind = ColKind.Flt
            Case "datetime", "date", "smalldatetime" : c.Kind = ColKind.DateTime
            Case "" : c.Kind = If(Values.Any(Function(v) TypeOf v Is String), ColKind.Str, If(Values.Any(Function(v) TypeOf v Is Double), ColKind.Flt,
                               If(Values.Count > 0, ColKind.Int8, ColKind.Int4)))
            Case Else : c.Kind = ColKind.Str
        End Select
        Return c
    End Function

    ''' <summary>sp_databases: the databases of the data folder.</summary>
    Public Shared Function Databases() As Result
        Dim res As New Result With {.Columns = New List(Of Column) From {
            New Column With {.Name = "DATABASE_NAME", .Kind = ColKind.Str},
            New Column With {.Name = "DATABASE_SIZE", .Kind = ColKind.Int4},
            New Column With {.Name = "REMARKS", .Kind = ColKind.Str}}}
        For Each f As String In Directory.GetFiles(DataDir, "*.db").OrderBy(Function(x) x)
            res.Rows.Add(New Object() {Path.GetFileNameWithoutExtension(f), CInt(New FileInfo(f).Length \ 1024), DBNull.Value})
        Next
        Return res
    End Function
End Class

''' <summary>dbo.FARSI_DATE2(date): the Persian calendar date as yyyy/MM/dd.</summary>
<SqliteFunction(Name:="FARSI_DATE2", Arguments:=1, FuncType:=FunctionType.Scalar)>
Public Class FarsiDate2
    Inherits SqliteFunction

    Public Overrides Function Invoke(ByVal args() As Object) As Object
        If args(0) Is Nothing OrElse IsDBNull(args(0)) Then Return DBNull.Value
        Dim d As Date = Date.Parse(CStr(args(0)), CultureInfo.InvariantCulture)
        Dim pc As New PersianCalendar
        Return String.Format("{0:0000}/{1:00}/{2:00}", pc.GetYear(d), pc.GetMonth(d), pc.GetDayOfMonth(d))
    End Function
End Class

''' <summary>dbo.IsZero(x): 1 when x is 0 or NULL, else 0.</summary>
<SqliteFunction(Name:="IsZero", Arguments:=1, FuncType:=FunctionType.Scalar)>
Public Class IsZero
    Inherits SqliteFunction

    Public Overrides Function Invoke(ByVal args() As Object) As Object
        Return If(args(0) Is Nothing OrElse IsDBNull(args(0)) OrElse CDbl(args(0)) = 0, 1L, 0L)
    End Function
End Class
