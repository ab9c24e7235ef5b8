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

    Private Sub miDefineComputedAccount_Click(ByVal sender As Object, ByVal e As EventArgs) Handles miDefineComputedAccount.Click
        Using frm As New DefineComputedAccount
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub miPaperMargins_Click(ByVal sender As Object, ByVal e As EventArgs) Handles miPaperMargins.Click
        Using frm As New PaperMargins
            frm.ShowDialog(Me)
        End Using
    End Sub
End Class
