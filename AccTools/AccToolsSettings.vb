Imports System.Configuration

''' <summary>
''' The program's local settings, from the appSettings of the running program's config file.
''' </summary>
Public Class AccToolsSettings
    Public Shared UseCombinedReports As Boolean = Setting("UseCombinedReports", False)
    Public Shared StandardBooks As Boolean = Setting("StandardBooks", False)
    Public Shared ReportPaperOrient As Integer = Setting("ReportPaperOrient", 1)

    Private Shared Function Setting(ByVal Name As String, ByVal DefaultValue As Object) As Object
        Dim value As String = ConfigurationManager.AppSettings(Name)
        If value Is Nothing Then Return DefaultValue
        Return Convert.ChangeType(value, DefaultValue.GetType, Globalization.CultureInfo.InvariantCulture)
    End Function
End Class
