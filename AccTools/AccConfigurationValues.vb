Public Class AccConfigurationValues
    ''' <summary>
    ''' An account path; zero levels are below the account.
    ''' </summary>
    Public Class Account
        Public TotalID As Long
        Public ControlID As Long
        Public DetailID1 As Long
        Public DetailID2 As Long
    End Class
End Class
