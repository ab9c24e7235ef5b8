Module Program
    ''' <summary>
    ''' Opens the company database of App.config for its user and shows the main window.
    ''' </summary>
    Sub Main()
        Application.EnableVisualStyles()
        SharedData.Load(ConfigurationManager.AppSettings("ConnectionString"), ConfigurationManager.AppSettings("UserName"))
        Application.Run(New MainForm)
    End Sub
End Module
