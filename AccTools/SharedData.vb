Imports System.Globalization

''' <summary>
''' What the forms share: the company database, its settings and the lists read from it.
''' </summary>
Public Class SharedData
    Public Shared MainConnection As SqlConnection
    Public Shared ConnectionString As String
    Public Shared AppConfig As AppConfiguration
    Public Shared dsoAccounts As dsAccounts
    Public Shared dsoDoc As dsDoc
    Private Shared _CostCenters As DataTable
    Private Shared _Projects As DataTable

    ''' <summary>
    ''' Opens the company database and reads its settings, the user and the account list.
    ''' </summary>
    Public Shared Sub Load(ByVal ConnectionString As String, ByVal UserName As String)
        SharedData.ConnectionString = ConnectionString
        MainConnection = New SqlConnection(ConnectionString)
        AppConfig = New AppConfiguration
        For Each r As DataRow In FillTable("SELECT Section, Name, Value FROM AppConfig").Rows
            Dim section As Object = AppConfig.GetType.GetField(r("Section")).GetValue(AppConfig)
            Dim field As Reflection.FieldInfo = section.GetType.GetField(r("Name"))
            If field IsNot Nothing Then field.SetValue(section, Convert.ChangeType(r("Value"), field.FieldType, CultureInfo.InvariantCulture))
        Next
        PublicValues.CurUser = New User With {.UserName = UserName}
        For Each r As DataRow In FillTable("SELECT ID, Reports FROM Users WHERE UserName=@p0", UserName).Rows
            PublicValues.CurUser.ID = r("ID")
            PublicValues.CurUser.Access.Reports = r("Reports")
        Next
        dsoAccounts = New dsAccounts
        Accounts.LoadAccList(dsoAccounts, MainConnection, False, False)
        dsoDoc = New dsDoc
        _CostCenters = Nothing
        _Projects = Nothing
    End Sub

    ''' <summary>
    ''' Runs a query on the company database; the values go in as @p0, @p1, ...
    ''' </summary>
    Friend Shared Function FillTable(ByVal Sql As String, ByVal ParamArray Values() As Object) As DataTable
        Return FillTable(MainConnection, Sql, Values)
    End Function

    Friend Shared Function FillTable(ByVal Connection As SqlConnection, ByVal Sql As String, ByVal Values() As Object) As DataTable
        Dim t As New DataTable
        Using da As New SqlDataAdapter(Sql, Connection)
            For i As Integer = 0 To Values.Length - 1
                da.SelectCommand.Parameters.AddWithValue("@p" & i, Values(i))
            Next
            da.Fill(t)
        End Using
        Return t
    End Function

    Public Shared ReadOnly Property CostCenters As DataTable
        Get
            If _CostCenters Is Nothing Then _CostCenters = FillTable("SELECT ID, Code, Title FROM CostCenter")
            Return _CostCenters
        End Get
    End Property

    Public Shared ReadOnly Property Projects As DataTable
        Get
            If _Projects Is Nothing Then _Projects = FillTable("SELECT ID, Code, Title FROM Project")
            Return _Projects
        End Get
    End Property

    ''' <summary>
    ''' The AccList row of an account path. Unless Exact, a zero level matches any, and the row
    ''' with the shortest code is taken. With ParentIfMissing a path that has no row falls back
    ''' to its nearest parent that has one.
    ''' </summary>
    Public Shared Function FindAccListRow(ByVal TotalID As Long, ByVal ControlID As Long, ByVal DetailID1 As Long, ByVal DetailID2 As Long,
                                          ByVal Exact As Boolean, ByVal ParentIfMissing As Boolean) As dsAccounts.AccListRow
        Dim ids() As Long = {TotalID, ControlID, DetailID1, DetailID2}
        Dim names() As String = {"TotalID", "ControlID", "DetailID1", "DetailID2"}
        Do
            Dim filter As String = "TotalID=" & ids(0)
            For i As Integer = 1 To 3
                If Exact OrElse ids(i) <> 0 Then filter &= " AND " & names(i) & "=" & ids(i)
            Next
            Dim rows() As DataRow = dsoAccounts.AccList.Select(filter, "Code")
            If rows.Length > 0 Then Return rows(0)
            Dim last As Integer = Array.FindLastIndex(ids, Function(v) v <> 0)
            If Not ParentIfMissing OrElse last <= 0 Then Return Nothing
            ids(last) = 0
        Loop
    End Function

    ''' <summary>
    ''' Sums the debit and credit of an account path over the documents, on Connection or, when
    ''' it is Nothing, on the company database. Unless Exact, a zero level matches any.
    ''' </summary>
    Public Shared Sub FindValues(ByVal Connection As SqlConnection, ByVal TotalID As Long, ByVal ControlID As Long, ByVal DetailID1 As Long, ByVal DetailID2 As Long,
                                 ByRef Deb As Decimal, ByRef Cred As Decimal, ByVal Exact As Boolean)
        Dim values As New List(Of Object) From {TotalID}
        Dim sql As String = "SELECT SUM(Debit) AS Deb, SUM(Credit) AS Cred FROM AccDocumentGoods WHERE TotalID=@p0"
        Dim names() As String = {"ControlID", "DetailID1", "DetailID2"}
        Dim ids() As Long = {ControlID, DetailID1, DetailID2}
        For i As Integer = 0 To 2
            If Exact OrElse ids(i) <> 0 Then
                sql &= " AND " & names(i) & "=@p" & values.Count
                values.Add(ids(i))
            End If
        Next
        Dim t As DataTable = FillTable(If(Connection, MainConnection), sql, values.ToArray)
        Deb = If(IsDBNull(t.Rows(0)("Deb")), 0D, CDec(t.Rows(0)("Deb")))
        Cred = If(IsDBNull(t.Rows(0)("Cred")), 0D, CDec(t.Rows(0)("Cred")))
    End Sub

    ''' <summary>
    ''' The IDs of the cost centres whose code is in FromCode..ToCode, joined by commas.
    ''' </summary>
    Public Shared Function FindCostCenterIDs(ByVal FromCode As String, ByVal ToCode As String) As String
        Return JoinIDs(FillTable("SELECT ID FROM CostCenter WHERE Code >= @p0 AND Code <= @p1", FromCode, ToCode))
    End Function

    Public Shared Function FindProjectIDs(ByVal FromCode As String, ByVal ToCode As String) As String
        Return JoinIDs(FillTable("SELECT ID FROM Project WHERE Code >= @p0 AND Code <= @p1", FromCode, ToCode))
    End Function

    Private Shared Function JoinIDs(ByVal t As DataTable) As String
        Return String.Join(",", t.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("ID"))))
    End Function
End Class
