Imports AccWin.AccTools

''' <summary>
''' Opens the sample company database on the SQL Server stand-in (port in ACCWIN_SQL_PORT) as the
''' admin user before any test runs.
''' </summary>
<SetUpFixture>
Public Class Setup
    Public Shared Function ConnectionString(Optional ByVal Database As String = "AccWin 1403") As String
        Return "Data Source=127.0.0.1," & Environment.GetEnvironmentVariable("ACCWIN_SQL_PORT") & ";Initial Catalog=" & Database & ";User ID=sa;Password=sa;Pooling=false"
    End Function

    ''' <summary>
    ''' Loads the company for another user, as the start does.
    ''' </summary>
    Public Shared Sub LoadAs(ByVal UserName As String)
        SharedData.Load(ConnectionString(), UserName)
    End Sub

    ''' <summary>
    ''' Runs a statement on the company database; the values go in as @p0, @p1, ...
    ''' </summary>
    Public Shared Sub Execute(ByVal Sql As String, ByVal ParamArray Values() As Object)
        Using cmd As New SqlClient.SqlCommand(Sql, SharedData.MainConnection)
            For i As Integer = 0 To Values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, Values(i))
            Next
            cmd.Connection.Open()
            cmd.ExecuteNonQuery()
            cmd.Connection.Close()
        End Using
    End Sub

    ''' <summary>
    ''' A control the form declares Friend, read by reflection.
    ''' </summary>
    Public Shared Function Member(ByVal o As Object, ByVal Name As String) As Object
        Return o.GetType.GetProperty(Name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic).GetValue(o)
    End Function

    <OneTimeSetUp>
    Public Sub LoadAdmin()
        LoadAs("admin")
    End Sub
End Class
