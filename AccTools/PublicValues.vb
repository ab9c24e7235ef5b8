Imports System.Collections
Imports System.Text.RegularExpressions

Public Class PublicValues
    ''' <summary>
    ''' The user named at the start, with the rights read from the Users table.
    ''' </summary>
    Public Shared CurUser As User

    ''' <summary>
    ''' The server's databases as "label,database" texts, the label being the year in the name.
    ''' Year 0 lists them all, any other year the databases whose name holds it.
    ''' </summary>
    Public Shared Function AccWinDatabaseList(ByVal Year As Integer) As ArrayList
        Dim list As New ArrayList
        Dim t As New DataTable
        Using da As New SqlDataAdapter("sp_databases", SharedData.MainConnection)
            da.SelectCommand.CommandType = CommandType.StoredProcedure
            da.Fill(t)
        End Using
        For Each r As DataRow In t.Rows
            Dim name As String = r(0)
            If Year = 0 OrElse name.Contains(Year.ToString) Then
                Dim m As Match = Regex.Match(name, "[0-9]{4}")
                list.Add(If(m.Success, m.Value, name) & "," & name)
            End If
        Next
        Return list
    End Function

    ''' <summary>
    ''' A new connection to another database on the same server with the same login.
    ''' </summary>
    Public Shared Function GetConnection(ByVal Database As String) As SqlConnection
        Dim cs As New SqlConnectionStringBuilder(SharedData.ConnectionString)
        cs.InitialCatalog = Database
        Return New SqlConnection(cs.ConnectionString)
    End Function
End Class

Public Class User
    Public ID As Long
    Public UserName As String
    Public Access As New UserAccess
End Class

Public Class UserAccess
    ''' <summary>
    ''' Two bits a book: Show, then Print (AccWin.AccTools.Access holds the Show bits).
    ''' </summary>
    Public Reports As Long
End Class
