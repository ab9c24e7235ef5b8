Public Class Accounts
    ''' <summary>
    ''' Fills the account list and the total accounts of a company database. Unless Append, the
    ''' tables are emptied first; with KeepOpen the connection is left open.
    ''' </summary>
    Public Shared Sub LoadAccList(ByVal ds As dsAccounts, ByVal Connection As SqlConnection, ByVal Append As Boolean, ByVal KeepOpen As Boolean)
        If Not Append Then
            ds.AccList.Clear()
            ds.AccTotal.Clear()
        End If
        If KeepOpen AndAlso Connection.State = ConnectionState.Closed Then Connection.Open()
        Using da As New SqlDataAdapter("SELECT * FROM AccList", Connection)
            da.Fill(ds.AccList)
            da.SelectCommand.CommandText = "SELECT * FROM AccTotal"
            da.Fill(ds.AccTotal)
        End Using
    End Sub
End Class
