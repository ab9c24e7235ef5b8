Public Class MainForm
    ''' <summary>
    ''' Opens the book of the menu item; a user without rights to it gets no panel.
    ''' </summary>
    Private Sub miBook_Click(ByVal sender As Object, ByVal e As EventArgs) Handles miRootLedger.Click, miCommonLedger.Click,
                                                                                  miDetailedLedger.Click, miDoubleDetailedLedger.Click, miJounalLedger.Click
        Dim books() As ToolStripMenuItem = {miRootLedger, miCommonLedger, miDetailedLedger, miDoubleDetailedLedger, miJounalLedger}
        Dim frm As New LedgerPanel
        frm.MdiParent = Me
        frm.Show(CType(Array.IndexOf(books, sender) + 1, AccTypes.BookType))
        If Not frm.Visible Then frm.Dispose()
    End Sub

    ''' <summary>
    ''' The computed account's rows of the last OK, handed to the next dialog.
    ''' </summary>
    Private ComputedAccounts As New AccWinData.dsDoc.AccChequeAccountsDataTable

    Private Sub miDefineComputedAccount_Click(ByVal sender As Object, ByVal e As EventArgs) Handles miDefineComputedAccount.Click
        Using frm As New DefineComputedAccount
            ' A copy, so that Cancel leaves the kept rows as they were.
            frm.dtAccounts = ComputedAccounts.Copy
            If frm.ShowDialog(Me) = DialogResult.OK Then ComputedAccounts = frm.dtAccounts
        End Using
    End Sub

    Private Sub miPaperMargins_Click(ByVal sender As Object, ByVal e As EventArgs) Handles miPaperMargins.Click
        Using frm As New PaperMargins
            frm.ShowDialog(Me)
        End Using
    End Sub
End Class
