' Links the ledger report's option controls to one another. Toggling an option enables or shows
' the matching panels, and editing a date or document field selects its filter mode. A timer keeps
' trying to move focus to the account picker. When combined reports are on, the current-year
' checkbox takes the year from the last word of the connection's database name. It stores that
' year in CurYear, or 0 when unchecked, and then rebuilds the system list.
Partial Public Class LedgerPanel
    Inherits AccTools.BaseForm

    Private Sub cbCurYear_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles cbCurYear.CheckedChanged
        If AccTools.AccToolsSettings.UseCombinedReports Then
            Dim DatabaseYear As Integer = 1385
            Dim NameWords As String() = AccTools.SharedData.MainConnection.Database.Split(" "c)
            ' The year is the last space-separated word of the database name, used only when there
            ' are at least two words and that word is numeric. For example, "Acc 1390" gives 1390;
            ' otherwise the default above stays.
            If NameWords.Length > 1 And IsNumeric(NameWords(NameWords.Length - 1)) Then DatabaseYear = Integer.Parse(NameWords(NameWords.Length - 1))
            cbCurYear.Text = "فقط سال " & DatabaseYear
            If cbCurYear.Checked Then
                CurYear = DatabaseYear
            Else
                CurYear = 0
            End If

            ' Runs after CurYear is set, whether the box was checked or unchecked.
            FillSystemList()
        End If
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick

        ' Retried on every tick while FocusAccount is set; the flag is cleared only once acAccount
        ' actually reports focus.
        If FocusAccount AndAlso acAccount.CanFocus Then
            acAccount.Focus()
            acAccount.SelectAll()
            If acAccount.Focused Then FocusAccount = False
        End If

    End Sub

    Private Sub rbBriefByDate_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbBriefByDate.CheckedChanged

        pnlBriefByDate.Visible = (rbBriefByDate.Checked)

    End Sub

    ''' <summary>
    ''' Raised by each of the three radio buttons; the from/to panels are usable only in range mode.
    ''' </summary>
    Private Sub rbCosCenter_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbCostCenterNaDar.CheckedChanged, rbCostCenterDar.CheckedChanged, rbCostCenterRange.CheckedChanged
        pnlCostCenterFrom.Enabled = rbCostCenterRange.Checked
        pnlCostCenterTo.Enabled = rbCostCenterRange.Checked
    End Sub
    Private Sub rbProject_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbProjectNaDar.CheckedChanged, rbProjectDar.CheckedChanged, rbProjectRange.CheckedChanged
        pnlProjectFrom.Enabled = rbProjectRange.Checked
        pnlProjectTo.Enabled = rbProjectRange.Checked
    End Sub

    Private Sub cbStandardBooks_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles cbStandardBooks.CheckedChanged
        ' The setting is stored only while the form shows the wait cursor; at other times the
        ' toggle changes just the checkbox.
        If Me.Cursor Is System.Windows.Forms.Cursors.WaitCursor Then AccTools.AccToolsSettings.StandardBooks = cbStandardBooks.Checked
    End Sub

    Private Sub acAccount_AccSelected(sender As Object, e As AccTools.AccAccountFull.AccSelectedEventClass) Handles acAccount.AccSelected
        btnShow.Focus()
    End Sub

    Private Sub txtDate_Validated(sender As Object, e As System.EventArgs) Handles txtDateTo.Validated, txtDateFrom.Validated
        ' Validating either date field switches the filter mode to by-date.
        If Not rbByDate.Checked Then rbByDate.Checked = True
    End Sub
    Private Sub txtDoc_Validated(sender As Object, e As System.EventArgs) Handles txtDocTo.Validated, txtDocFrom.Validated
        If Not rbByDocNo.Checked Then rbByDocNo.Checked = True
    End Sub

    Private Sub txtEndDate_Validated(sender As Object, e As System.EventArgs) Handles txtEndDateTo.Validated, txtEndDateFrom.Validated
        If Not rbByEndDate.Checked Then rbByEndDate.Checked = True
    End Sub

    Private Sub rbDetailed_CheckedChanged(sender As Object, e As EventArgs) Handles rbBriefByDate.CheckedChanged, rbBrief.CheckedChanged, rbDetailed.CheckedChanged
        ' rbBriefByDate also triggers the handler above; cbFullAccount is disabled only in
        ' detailed mode.
        cbFullAccount.Enabled = Not rbDetailed.Checked
    End Sub

End Class
