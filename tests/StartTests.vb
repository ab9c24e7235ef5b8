Imports AccWin.AccReports
Imports AccWin.AccTools

''' <summary>
''' The start: the sample company loaded for a user, and the main window's book menu.
''' </summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class StartTests

    Private Function OpenCommonLedger(ByVal UserName As String) As LedgerPanel()
        ' Reloads shared data as this user, so the book menu follows that user's rights.
        Setup.LoadAs(UserName)
        Using main As New MainForm
            main.Show()
            CType(Setup.Member(main, "miCommonLedger"), ToolStripMenuItem).PerformClick()
            ' The panels are read before Using disposes the main form.
            Return main.MdiChildren.OfType(Of LedgerPanel).ToArray
        End Using
    End Function

    <Test>
    Public Sub BookMenuOpensItsPanelOnlyForAUserWithTheRight()
        Try
            Assert.AreEqual({AccTypes.BookType.CommonLedger}, OpenCommonLedger("viewer").Select(Function(p) p.Type))
            Assert.IsEmpty(OpenCommonLedger("guest"))
        Finally
            ' Reloads admin, the user the one-time setup gave every other test.
            Setup.LoadAs("admin")
        End Try
    End Sub
End Class
