' Builds the row-filter expressions for a ledger report and runs the panel that starts the report.
' ComputeLedgerFilter returns two filters by reference. Both share the account, goods-type,
' permanence and Flags terms; one selects rows inside the chosen date or document-number period
' and the other selects rows before it. In account-range mode the caller calls it repeatedly, and
' NextRowIndex, DoNext and UseRow carry the position between calls. Ledger_Load and the shared
' period radio-button handler fill the date and document-number inputs that the filter later
' reads. ShowReport validates the selection, opens a LedgerShow form with a journal-format choice,
' and forwards that form's ShowDocument event.
Imports FenletorLib
Imports AccWinData
Imports System.Data
Imports AccWin.AccTools

Partial Public Class LedgerPanel
    Inherits BaseForm
    ''' <summary>
    ''' Index in the filtered, Code-sorted account view of the next account to hand out in range
    ''' mode; reset to 0 each time a new range walk starts.
    ''' </summary>
    Private NextRowIndex As Integer

    ''' <summary>
    ''' Steps through an account range across repeated calls, using DoNext, NextRowIndex and UseRow as state
    ''' that lives between calls. On each call UseRow becomes the next account. In range mode the
    ''' result is True while more accounts remain after this one. The call for the last account
    ''' returns False, clears the view filter and still builds filters for that account.
    ''' </summary>
    Function ComputeLedgerFilter(dsoAcc As AccWinData.dsAccounts, ByRef Filter1 As String, ByRef Filter As String) As Boolean
        Dim res As Boolean = True
        ' Both filters start with a complete condition, so every later term can simply be appended
        ' beginning with AND.
        Filter1 = " not TotalID is null "
        Filter = " not TotalID is null "
        ' Range setup runs only when no walk is in progress; while DoNext stays True, later calls
        ' skip straight to taking the next row.
        If Not DoNext Then
            ' Range mode needs an upper account and the normal type; sorting by Code fixes the
            ' order in which accounts are visited.
            If acAccountTo.SelectedRow IsNot Nothing AndAlso rbTypeNormal.Checked Then
                dsoAcc.AccList.DefaultView.Sort = "Code"
                ' Codes are compared as strings, so the range is lexical: From '10' to '12' also
                ' takes in '110', because '10' < '110' < '12'.
                dsoAcc.AccList.DefaultView.RowFilter = " Code >= '" & acAccount.SelectedRow("Code") & "' AND Code <= '" & acAccountTo.SelectedRow("Code") & "'"
                ' Keeps only accounts of the book type's level, judged by which ID columns are
                ' zero; for example CommonLedger keeps rows with ControlID>0 and DetailID1=0.
                Select Case Type
                    Case AccTypes.BookType.RootLedger
                        dsoAcc.AccList.DefaultView.RowFilter &= " AND ControlID=0 "
                    Case AccTypes.BookType.CommonLedger
                        dsoAcc.AccList.DefaultView.RowFilter &= " AND ControlID>0 AND DetailID1=0"
                    Case AccTypes.BookType.DetailedLedger
                        dsoAcc.AccList.DefaultView.RowFilter &= " AND DetailID1>0 AND DetailID2=0"
                    Case AccTypes.BookType.DoubleDetailedLedger
                        dsoAcc.AccList.DefaultView.RowFilter &= " AND DetailID2>0"
                End Select
                ' An empty range leaves DoNext False and res False, but the single-account branch
                ' below then overwrites res, so an empty range falls back to the From account
                ' alone.
                DoNext = dsoAcc.AccList.DefaultView.Count > 0
                NextRowIndex = 0
            End If
            res = DoNext
        End If
        ' Trace with three accounts in range: call 1 takes row 0 and returns True, call 2 takes
        ' row 1 and returns True, call 3 takes row 2, reaches index 3 >= 3 and returns False.
        If DoNext Then
            UseRow = dsoAcc.AccList.DefaultView(NextRowIndex).Row
            NextRowIndex += 1
            If NextRowIndex >= dsoAcc.AccList.DefaultView.Count Then
                ' With the filter cleared and DoNext False, the next call re-applies the range and
                ' starts again from the first account.
                dsoAcc.AccList.DefaultView.RowFilter = ""
                DoNext = False
            End If
            res = DoNext
        ElseIf acAccount.SelectedRow Is Nothing Then
            ' With no account (the journal, or a cost centre or project alone) no account term is
            ' added.
            UseRow = Nothing
            res = True
        Else
            ' Single-account lookup by the From code. If the code isn't found, the method returns
            ' False with both filters holding only their starting term.
            dsoAcc.AccList.DefaultView.RowFilter = "Code='" & acAccount.SelectedRow("Code") & "'"
            If dsoAcc.AccList.DefaultView.Count > 0 Then
                UseRow = dsoAcc.AccList.DefaultView(0).Row
                res = True
            Else
                Return False
            End If
        End If

        ' Adds the account term for the book type. When AccForm holds more than one picker, the
        ' term comes from every picker that has a selection and UseRow is ignored. Otherwise it
        ' comes from UseRow, and nothing is added when UseRow is Nothing.
        Select Case Type
            Case AccTypes.BookType.RootLedger
                ' The normal type matches the row's own key columns. The other type compares the
                ' chosen row's ID with the column for this level.
                If rbTypeNormal.Checked Then
                    If AccForm.Count > 1 Then
                        ' Seeding with 1=0 lets each picker append an OR. For TotalIDs 5 and 7
                        ' this gives " AND (1=0 OR TotalID=5 OR TotalID=7)"; with no selections it
                        ' gives "(1=0)", which matches nothing.
                        Filter1 &= " AND (1=0"
                        For Each ctrl As Control In AccForm.Controls
                            If ctrl.GetType Is GetType(AccTools.AccAccountFull) Then
                                Dim acc As AccTools.AccAccountFull = ctrl
                                If acc.SelectedRow IsNot Nothing Then
                                    Filter1 &= " OR TotalID=" & acc.SelectedRow("TotalID")
                                End If
                            End If
                        Next
                        Filter1 &= ")"
                    Else
                        If UseRow IsNot Nothing Then
                            Filter1 &= " AND TotalID=" & UseRow("TotalID")
                        End If
                    End If
                Else
                    If AccForm.Count > 1 Then
                        Filter1 &= " AND (1=0"
                        For Each ctrl As Control In AccForm.Controls
                            If ctrl.GetType Is GetType(AccTools.AccAccountFull) Then
                                Dim acc As AccTools.AccAccountFull = ctrl
                                If acc.SelectedRow IsNot Nothing Then
                                    Filter1 &= " OR TotalID=" & acc.SelectedRow("ID")
                                End If
                            End If
                        Next
                        Filter1 &= ")"
                    Else
                        If UseRow IsNot Nothing Then
                            Filter1 &= " AND TotalID=" & UseRow("ID")
                        End If
                    End If
                End If
            ' Deeper levels add one more key column each; a CommonLedger row with TotalID 4 and
            ' ControlID 9 yields " AND TotalID=4 AND ControlID=9".
            Case AccTypes.BookType.CommonLedger
                If rbTypeNormal.Checked Then
                    If AccForm.Count > 1 Then
                        Filter1 &= " AND (1=0"
                        For Each ctrl As Control In AccForm.Controls
                            If ctrl.GetType Is GetType(AccTools.AccAccountFull) Then
                                Dim acc As AccTools.AccAccountFull = ctrl
                                If acc.SelectedRow IsNot Nothing Then
                                    Filter1 &= " OR (TotalID=" & acc.SelectedRow("TotalID") & " AND ControlID=" & acc.SelectedRow("ControlID") & ")"
                                End If
                            End If
                        Next
                        Filter1 &= ")"
                    Else
                        If UseRow IsNot Nothing Then
                            Filter1 &= " AND TotalID=" & UseRow("TotalID") & " AND ControlID=" & UseRow("ControlID")
                        End If
                    End If
                Else
                    ' Here only ControlID is tested, against the chosen row's ID.
                    If AccForm.Count > 1 Then
                        Filter1 &= " AND (1=0"
                        For Each ctrl As Control In AccForm.Controls
                            If ctrl.GetType Is GetType(AccTools.AccAccountFull) Then
                                Dim acc As AccTools.AccAccountFull = ctrl
                                If acc.SelectedRow IsNot Nothing Then
                                    Filter1 &= " OR ControlID=" & acc.SelectedRow("ID")
                                End If
                            End If
                        Next
                        Filter1 &= ")"
                    Else
                        If UseRow IsNot Nothing Then
                            Filter1 &= " AND ControlID=" & UseRow("ID")
                        End If
                    End If
                End If
            Case AccTypes.BookType.DetailedLedger
                If rbTypeNormal.Checked Then
                    If AccForm.Count > 1 Then
                        Filter1 &= " AND (1=0"
                        For Each ctrl As Control In AccForm.Controls
                            If ctrl.GetType Is GetType(AccTools.AccAccountFull) Then
                                Dim acc As AccTools.AccAccountFull = ctrl
                                If acc.SelectedRow IsNot Nothing Then
                                    Filter1 &= " OR (TotalID=" & acc.SelectedRow("TotalID") & " AND ControlID=" & acc.SelectedRow("ControlID") & " AND DetailID1=" & acc.SelectedRow("DetailID1") & ")"
                                End If
                            End If
                        Next
                        Filter1 &= ")"
                    Else
                        If UseRow IsNot Nothing Then
                            Filter1 &= " AND TotalID=" & UseRow("TotalID") & " AND ControlID=" & UseRow("ControlID") & " AND DetailID1=" & UseRow("DetailID1")
                        End If
                    End If
                Else
                    If AccForm.Count > 1 Then
                        Filter1 &= " AND (1=0"
                        For Each ctrl As Control In AccForm.Controls
                            If ctrl.GetType Is GetType(AccTools.AccAccountFull) Then
                                Dim acc As AccTools.AccAccountFull = ctrl
                                If acc.SelectedRow IsNot Nothing Then
                                    Filter1 &= " OR DetailID1=" & acc.SelectedRow("ID")
                                End If
                            End If
                        Next
                        Filter1 &= ")"
                    Else
                        If UseRow IsNot Nothing Then
                            Filter1 &= " AND DetailID1=" & UseRow("ID")
                        End If
                    End If
                End If
            Case AccTypes.BookType.DoubleDetailedLedger
                If rbTypeNormal.Checked Then
                    If AccForm.Count > 1 Then
                        Filter1 &= " AND (1=0"
                        For Each ctrl As Control In AccForm.Controls
                            If ctrl.GetType Is GetType(AccTools.AccAccountFull) Then
                                Dim acc As AccTools.AccAccountFull = ctrl
                                If acc.SelectedRow IsNot Nothing Then
                                    Filter1 &= " OR (TotalID=" & acc.SelectedRow("TotalID") & " AND ControlID=" & acc.SelectedRow("ControlID") & " AND DetailID1=" & acc.SelectedRow("DetailID1") & " AND DetailID2=" & acc.SelectedRow("DetailID2") & ")"
                                End If
                            End If
                        Next
                        Filter1 &= ")"
                    Else
                        If UseRow IsNot Nothing Then
                            Filter1 &= " AND TotalID=" & UseRow("TotalID") & " AND ControlID=" & UseRow("ControlID") & " AND DetailID1=" & UseRow("DetailID1") & " AND DetailID2=" & UseRow("DetailID2")
                        End If
                    End If
                Else
                    If AccForm.Count > 1 Then
                        Filter1 &= " AND (1=0"
                        For Each ctrl As Control In AccForm.Controls
                            If ctrl.GetType Is GetType(AccTools.AccAccountFull) Then
                                Dim acc As AccTools.AccAccountFull = ctrl
                                If acc.SelectedRow IsNot Nothing Then
                                    Filter1 &= " OR DetailID2=" & acc.SelectedRow("ID")
                                End If
                            End If
                        Next
                        Filter1 &= ")"
                    Else
                        If UseRow IsNot Nothing Then
                            Filter1 &= " AND DetailID2=" & UseRow("ID")
                        End If
                    End If
                End If
            ' The journal adds no account term, only ID>0.
            Case AccTypes.BookType.JounalLedger
                Filter1 &= " AND ID>0 "
        End Select
        ' The goods-type term applies only while its picker is enabled and has a selection; it
        ' keeps rows whose ItemID is found by either of two subqueries.
        If acGoodsType.Enabled AndAlso acGoodsType.SelectedRow IsNot Nothing Then
            Dim accs As AccWinData.dsAccounts.AccListRow = acGoodsType.SelectedRow
            ' Level columns are added only when they are above zero, so a top-level choice matches
            ' every row under its TotalID.
            Filter1 &= " AND ( ItemID in (Select DocItemID from AccSelAndBuyForm1 WITH(NOLOCK) where TotalID=" & accs.TotalID
            If accs.ControlID > 0 Then
                Filter1 &= " AND ControlID=" & accs.ControlID
            End If
            If accs.DetailID1 > 0 Then
                Filter1 &= " AND DetailID1=" & accs.DetailID1
            End If
            If accs.DetailID2 > 0 Then
                Filter1 &= " AND DetailID2=" & accs.DetailID2
            End If
            Filter1 &= ")"

            ' The second subquery compares all four order columns directly, zeros included, so it
            ' matches only orders with exactly that account. The closing parentheses end the OR
            ' group opened above.
            Filter1 &= "       OR ItemID in (Select DocItemID from AccSellFactorTrucks WITH(NOLOCK) where SellFactorID in (Select ID from AccSellFactor WITH(NOLOCK) WHERE OrderTotalID=" & accs.TotalID & " AND OrderControlID=" & accs.ControlID & " AND OrderDetailID1=" & accs.DetailID1 & " AND OrderDetailID2=" & accs.DetailID2 & " )))"
        End If

        ' When the box is checked, only rows with IsPermanent=0 are kept.
        If cbPermanent.Checked Then
            Filter1 &= " AND IsPermanent=0 "
        End If
        ' Each unchecked box drops the rows carrying that Flags value.
        If Not cbNote.Checked Then Filter1 &= " and Flags <> 0 "
        If Not cbInitial.Checked Then Filter1 &= " and Flags <> 2 "
        If Not cbTerminator.Checked Then Filter1 &= " and Flags <> 3 "

        ' Filter copies Filter1 before the period term is added, so the two share every earlier
        ' term: Filter takes rows before the start and Filter1 takes rows inside the period.
        If rbByDate.Checked Then
            ' GeorgianValue turns the Persian date input into a Gregorian date, which is written
            ' as yyyy/MM/dd text for the style-111 conversion.
            Filter = Filter1 & " AND DocDate <  Convert(datetime,'" & txtDateFrom.DateValue.GeorgianValue.ToString("yyyy/MM/dd") & "', 111)"
            Filter1 &= " AND DocDate >=  Convert(datetime,'" & txtDateFrom.DateValue.GeorgianValue.ToString("yyyy/MM/dd") & "', 111) AND DocDate <= Convert(datetime,'" & txtDateTo.DateValue.GeorgianValue.ToString("yyyy/MM/dd 23:59.99") & "', 111)"
        ElseIf rbByDocNo.Checked Then
            ' With documents 5 to 20, Filter gets "Number < 5" and Filter1 gets "Number >= 5 AND
            ' Number <=20".
            Filter = Filter1 & " AND Number < " & txtDocFrom.Value
            Filter1 &= " AND Number >= " & txtDocFrom.Value & " AND Number <=" & txtDocTo.Value
        Else
            ' The remaining modes (all, or end date) add no period term to Filter1; Filter still
            ' takes rows dated before txtDateFrom.
            Filter = Filter1 & " AND DocDate <  Convert(datetime,'" & txtDateFrom.DateValue.GeorgianValue.ToString("yyyy/MM/dd") & "', 111)"
        End If
        Return res
    End Function
    ''' <summary>
    ''' Fills default dates and document-number limits from the document store when the panel opens.
    ''' </summary>
    Private Sub Ledger_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If DesignMode Then Exit Sub

        acAccount.Focus()
        Using doc As New Document
            ' The current-year handler runs first with no sender, so the year checks below see any
            ' dates it sets.
            cbCurYear_CheckedChanged(Nothing, e)
            ' When the document count is zero or below, a notice is shown, but loading continues.
            If doc.GetCount("") <= 0 Then
                AzMsgBox.Show("اطلاعات اسناد وجود ندارد، ابتدا اسناد را وارد نمایید", "توجه")
            End If

            Cursor = Cursors.WaitCursor
            cbStandardBooks.Checked = AccToolsSettings.StandardBooks

            ' A From year at or below 1385 is replaced by the first document date; if the year is
            ' then 0, a new PersianDate is used instead.
            If txtDateFrom.DateValue.Year <= 1385 Then
                txtDateFrom.DateValue = New PersianDate(doc.GetFirstDate)
            End If
            If txtDateFrom.DateValue.Year = 0 Then
                txtDateFrom.DateValue = New PersianDate()
            End If
            ' The last document date is kept in LastDocDate as well as being used for the To
            ' default.
            LastDocDate = doc.GetLastDate
            If txtDateTo.DateValue.Year <= 1385 Then
                txtDateTo.DateValue = New PersianDate(LastDocDate)
            End If
            If txtDateTo.DateValue.Year = 0 Then
                txtDateTo.DateValue = New PersianDate()
            End If
            ' Both number inputs share the limits 1 to the last document number, and the range
            ' starts fully open.
            txtDocFrom.Minimum = 1
            txtDocFrom.Maximum = doc.GetLastNumber
            txtDocTo.Minimum = txtDocFrom.Minimum
            txtDocTo.Maximum = txtDocFrom.Maximum
            txtDocFrom.Value = txtDocFrom.Minimum
            txtDocTo.Value = txtDocFrom.Maximum

            ' The end-date inputs start as copies of the date range.
            txtEndDateFrom.DateValue = txtDateFrom.DateValue
            txtEndDateTo.DateValue = txtDateTo.DateValue

            Cursor = Cursors.Default
        End Using
    End Sub

    ''' <summary>
    ''' One handler serves all four period buttons; it keeps them mutually exclusive and resets the
    ''' inputs when All is chosen.
    ''' </summary>
    Private Sub rbByDate_CheckedChanged(sender As Object, e As EventArgs) Handles rbByDate.CheckedChanged,
                                                                            rbByEndDate.CheckedChanged,
                                                                            rbByDocNo.CheckedChanged,
                                                                            rbByAll.CheckedChanged
        ' Skipped until the control is created, so setting designer or load-time values doesn't
        ' trigger it.
        If Not Created Then Exit Sub
        SuspendLayout()
        ' Choosing All reloads the full date and number range from the documents.
        If sender Is rbByAll AndAlso rbByAll.Checked Then
            Using doc As New Document
                txtDateFrom.DateValue = New PersianDate(doc.GetFirstDate)
                If txtDateFrom.DateValue.Year = 0 Then
                    txtDateFrom.DateValue = New PersianDate()
                End If
                txtDateTo.DateValue = New PersianDate(doc.GetLastDate)
                If txtDateTo.DateValue.Year = 0 Then
                    txtDateTo.DateValue = New PersianDate()
                End If
                ' Minimum isn't set here, so it keeps the value given at load.
                txtDocFrom.Maximum = doc.GetLastNumber
                txtDocTo.Minimum = txtDocFrom.Minimum
                txtDocTo.Maximum = txtDocFrom.Maximum
                txtDocFrom.Value = txtDocFrom.Minimum
                txtDocTo.Value = txtDocFrom.Maximum
                txtEndDateFrom.DateValue = txtDateFrom.DateValue
                txtEndDateTo.DateValue = txtDateTo.DateValue
            End Using
        End If
        ' In end-date mode the end-date display is forced on and can't be turned off.
        cbShowEndDate.Enabled = Not rbByEndDate.Checked
        If rbByEndDate.Checked Then
            cbShowEndDate.Checked = True
        End If
        ' Unchecking another button raises this handler again for that button, but with Checked
        ' False its exclusion block does nothing, so the recursion stops after one level.
        If sender Is rbByAll Then
            If rbByAll.Checked Then
                If rbByDate.Checked Then
                    rbByDate.Checked = False
                End If
                If rbByDocNo.Checked Then
                    rbByDocNo.Checked = False
                End If
                If rbByEndDate.Checked Then
                    rbByEndDate.Checked = False
                End If
            End If
        End If
        If sender Is rbByDate Then
            If rbByDate.Checked Then
                If rbByAll.Checked Then
                    rbByAll.Checked = False
                End If
                If rbByDocNo.Checked Then
                    rbByDocNo.Checked = False
                End If
                If rbByEndDate.Checked Then
                    rbByEndDate.Checked = False
                End If
            End If
        End If
        If sender Is rbByDocNo Then
            If rbByDocNo.Checked Then
                If rbByDate.Checked Then
                    rbByDate.Checked = False
                End If
                If rbByAll.Checked Then
                    rbByAll.Checked = False
                End If
                If rbByEndDate.Checked Then
                    rbByEndDate.Checked = False
                End If
            End If
        End If
        If sender Is rbByEndDate Then
            If rbByEndDate.Checked Then
                If rbByDate.Checked Then
                    rbByDate.Checked = False
                End If
                If rbByDocNo.Checked Then
                    rbByDocNo.Checked = False
                End If
                If rbByAll.Checked Then
                    rbByAll.Checked = False
                End If
            End If
        End If
        ResumeLayout()
    End Sub
    Private Function ValidateOk() As Boolean
        ' An account is required only while its picker is enabled and no cost centre or project
        ' start is chosen either.
        If acAccount.Enabled AndAlso acAccount.SelectedRow Is Nothing AndAlso acCostCenterFrom.SelectedRow Is Nothing AndAlso acProjectFrom.SelectedRow Is Nothing Then
            AzMsgBox.Show("لازم است حساب را مشخص نمایید.", "توجه نمایید")
            Return False
        End If
        If acAccount.SelectedRow IsNot Nothing Then
            If rbTypeNormal.Checked Then
                ' In normal mode, a null RemSumCredit on the chosen account blocks the report with
                ' a message.
                If CType(acAccount.SelectedRow, AccWinData.dsAccounts.AccListRow).IsRemSumCreditNull Then
                    AzMsgBox.Show("شما مجوز مشاهده اطلاعات این حساب را ندارید." & vbCrLf & "لطفاً حساب دیگری انتخاب كنید.", "توجه نمایید")
                    Return False
                End If
            End If
        End If

        Return True

    End Function
    ''' <summary>
    ''' Re-raises the child form's ShowDocument from this panel, so listeners on the panel receive
    ''' the shown form's document requests.
    ''' </summary>
    Private Sub frmLedgerShow_ShowDocument(sender As Object, e As LedgerShow.ShowDocEvent)
        RaiseEvent ShowDocument(sender, e)
    End Sub
    ''' <summary>
    ''' Stops if validation fails; otherwise the report form opens under the same MDI parent.
    ''' </summary>
    Public Sub ShowReport()
        If ValidateOk() = False Then Exit Sub
        Dim frmLedgerShow As New LedgerShow
        AddHandler frmLedgerShow.ShowDocument, AddressOf frmLedgerShow_ShowDocument
        frmLedgerShow.MdiParent = MdiParent
        Dim JournalReportFormat As Boolean = False

        ' The journal format is chosen only for the journal book without combined reports. Setting
        ' 1 gives False, 2 gives True, and 3 asks the user, where Yes gives True; any other value
        ' leaves False.
        If Type = AccTypes.BookType.JounalLedger Then
            If Not AccToolsSettings.UseCombinedReports Then
                Select Case SharedData.AppConfig.Global.JournalFactorNumShow
                    Case 1
                        JournalReportFormat = False
                    Case 2
                        JournalReportFormat = True
                    Case 3
                        Using frm As New LedgerSelectFactorType
                            JournalReportFormat = frm.ShowDialog() = Windows.Forms.DialogResult.Yes
                        End Using
                End Select
            End If
        End If
        ' Passes this panel as owner, together with the chosen format and the pre-selected items.
        frmLedgerShow.Show(Me, JournalReportFormat, _PreSelectItems)
    End Sub
    Private Sub btnShow_Click(sender As Object, e As EventArgs) Handles btnShow.Click
        ShowReport()
    End Sub
End Class
