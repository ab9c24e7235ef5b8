''' <summary>
''' Tests that open panels as MDI children of a main window, as the start does; each test gets a new one.
''' </summary>
Public MustInherit Class MainWindowTests
    Protected Main As Form

    <SetUp>
    Public Sub OpenMain()
        Main = New Form With {.IsMdiContainer = True}
        Main.Show()
    End Sub

    <TearDown>
    Public Sub CloseMain()
        Main.Close()
    End Sub
End Class
