' Sets up the ledger report panel and turns its choices into SQL filters. Show lays out the form
' for one book type and enables Show and Print from the user's report rights. FillSystemList lists
' the selectable databases as check boxes. ComputeLedgerFilter builds two SQL WHERE fragments from
' the panel. When a code range is chosen, ComputeLedgerFilter keeps static state between calls, so
' each call gives the filter for the next account in the range and returns True until the last
' one. The book type stored by Show decides the account level the pickers offer and which ID
' columns the filter compares. During a range walk the shared account list's default view keeps
' the range filter between calls.
Partial Public Class LedgerPanel
    Inherits AccTools.BaseForm

    ''' <summary>
    ''' _Type is what Show and ComputeLedgerFilter branch on. Setting it through this property does
    ''' not redo the layout, title or rights that Show applies.
    ''' </summary>
    Public Property Type() As AccTools.AccTypes.BookType
        Get
            Return _Type
        End Get
        Set(value As AccTools.AccTypes.BookType)
            _Type = value
        End Set
    End Property

    ''' <summary>
    ''' Rebuilds pnlList with one check box per database, showing the wait cursor while it works.
    ''' </summary>
    Private Sub FillSystemList()
        Cursor = Cursors.WaitCursor

        ' DBList is replaced and the panel is cleared on each call, so repeated calls rebuild the
        ' list rather than add to it.
        DBList = AccTools.PublicValues.AccWinDatabaseList(IIf(cbCurYear.Checked, CurYear, 0))
        pnlList.Controls.Clear()

        For j As Integer = 0 To DBList.Count - 1
            Dim ch As New CheckBox
            ' Each entry is read as "text,database": the part before the first comma becomes the
            ' caption and the part after it the Tag. An entry with no comma makes the second Split
            ' index raise an exception, and any text after a second comma is dropped.
            ch.Text = CStr(DBList(j)).Split(","c)(0)
            ch.Tag = CStr(DBList(j)).Split(","c)(1)
            ' Only the database the main connection is using starts ticked, matched by comparing
            ' it with the Tag.
            ch.Checked = (ch.Tag = AccTools.SharedData.MainConnection.Database)
            ch.Height = 8
            ch.Dock = DockStyle.Top
            pnlList.Controls.Add(ch)
        Next
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The preselected IDs and the type are stored first, so they are kept even when the user has
    ''' no rights and the form is not shown.
    ''' </summary>
    Public Overloads Sub Show(ByVal Type As AccTools.AccTypes.BookType, Optional PreSelectItems() As Long = Nothing)
        _PreSelectItems = PreSelectItems
        Me._Type = Type
        ' The height is set in layers: 585 by default, 520 with combined reports, and 457 for the
        ' journal ledger, which overrides both.
        Me.Height = 585

        If AccTools.AccToolsSettings.UseCombinedReports Then
            Me.Width = 800
            cbNotSumUnreciveableCheque.Visible = False
            cbSumNonCashed.Visible = False
            acAccountTo.Visible = False
            Me.Height = 520
        Else
            Me.Width = 700
        End If
        ' Every control that the journal case disables or hides is reset here. A panel reused
        ' after a journal Show therefore gets its account and goods pickers back.
        acAccount.Enabled = True
        acAccountTo.Enabled = True
        acGoodsType.Enabled = True
        acAccount.Visible = True
        acAccountTo.Visible = Not AccTools.AccToolsSettings.UseCombinedReports
        acGoodsType.Visible = True
        gbType.Visible = True
        Panel6.Visible = True
        Panel7.Visible = True
        Panel8.Visible = True

        ' Reports is a bitmask with two bits per book type: the lower bit (its Access value) allows
        ' Show and the next bit allows Print.
        Select Case Me._Type
            Case AccTools.AccTypes.BookType.RootLedger
                btnPrint.Enabled = ((AccTools.PublicValues.CurUser.Access.Reports And 2) > 0)
                btnShow.Enabled = ((AccTools.PublicValues.CurUser.Access.Reports And AccTools.Access.RootLedgerReports) > 0)
                Me.Text = "  تهیه دفتر كل"
                ' SelectionLevel follows the book type.
                acAccount.SelectionLevel = AccTools.ListLevel.Level1
                acAccountTo.SelectionLevel = AccTools.ListLevel.Level1
            Case AccTools.AccTypes.BookType.CommonLedger
                btnPrint.Enabled = ((AccTools.PublicValues.CurUser.Access.Reports And 8) > 0)
                btnShow.Enabled = ((AccTools.PublicValues.CurUser.Access.Reports And AccTools.Access.CommonLedgerReports) > 0)
                Me.Text = "  تهیه دفتر معین"
                acAccount.SelectionLevel = AccTools.ListLevel.Level2
                acAccountTo.SelectionLevel = AccTools.ListLevel.Level2
            Case AccTools.AccTypes.BookType.DetailedLedger
                btnPrint.Enabled = ((AccTools.PublicValues.CurUser.Access.Reports And 32) > 0)
                btnShow.Enabled = ((AccTools.PublicValues.CurUser.Access.Reports And AccTools.Access.DetailedLedgerReports) > 0)
                Me.Text = "  تهیه دفتر تفصیلی"
                acAccount.SelectionLevel = AccTools.ListLevel.Level3
                acAccountTo.SelectionLevel = AccTools.ListLevel.Level3
            Case AccTools.AccTypes.BookType.DoubleDetailedLedger
                btnPrint.Enabled = ((AccTools.PublicValues.CurUser.Access.Reports And 128) > 0)
                btnShow.Enabled = ((AccTools.PublicValues.CurUser.Access.Reports And AccTools.Access.DoubleDetailedLedgerReports) > 0)
                Me.Text = "  تهیه دفتر تفصیلی در تفصیلی"
                acAccount.SelectionLevel = AccTools.ListLevel.Level4
                acAccountTo.SelectionLevel = AccTools.ListLevel.Level4
            Case AccTools.AccTypes.BookType.JounalLedger
                btnPrint.Enabled = ((AccTools.PublicValues.CurUser.Access.Reports And 512) > 0)
                btnShow.Enabled = ((AccTools.PublicValues.CurUser.Access.Reports And AccTools.Access.JournalLedgerReports) > 0)
                Me.Text = "  تهیه دفتر روزنامه"
                acAccount.Enabled = False
                acGoodsType.Enabled = False
                acAccountTo.Enabled = False
                Panel6.Visible = False
                Panel7.Visible = False
                Panel8.Visible = False
                gbType.Visible = False
                Me.Height = 457
        End Select
        ' Caps the size at the final width and height chosen above. For example, combined reports
        ' with a journal ledger end at 800 by 457.
        Me.MaximumSize = New Size(Me.Width, Me.Height)
        ' With neither right the form is not shown, although its size, title and picker levels
        ' have already been changed.
        If Not btnPrint.Enabled AndAlso Not btnShow.Enabled Then Exit Sub

        ' The menu items mirror the buttons, so the menu grants nothing the buttons deny.
        miPrint.Enabled = btnPrint.Enabled
        miShow.Enabled = btnShow.Enabled
        MyBase.Show()
    End Sub

    ''' <summary>
    ''' Enter and GotFocus both go to Ledger_Activated, so its work runs on either event.
    ''' </summary>
    Private Sub LedgerPanel_Enter(sender As Object, e As EventArgs) Handles Me.Enter
        Ledger_Activated(sender, e)
    End Sub


    Private Sub LedgerPanel_GotFocus(sender As Object, e As EventArgs) Handles Me.GotFocus
        Ledger_Activated(sender, e)
    End Sub


    ''' <summary>
    ''' Filter1 selects rows inside the chosen date or document-number range, and Filter selects the
    ''' same accounts and flags but only before the range starts. Both ByRef arguments are
    ''' overwritten, not appended to. A True result means more accounts in a code range remain, so a
    ''' caller keeps calling until it gets False.
    ''' </summary>
    Public Function ComputeLedgerFilter(ByRef Filter1 As String, ByRef Filter As String,
                 AccountTo As AccTools.AccConfigurationValues.Account,
                 Account As AccTools.AccConfigurationValues.Account) As Boolean
        ' Static locals persist across calls on this instance. UseMultiAcc marks a range walk in
        ' progress, and LastRowIndex is the next view row to take.
        Static UseMultiAcc As Boolean = False
        Static LastRowIndex As Integer
        Filter1 = " not TotalID is null "
        Filter = " not TotalID is null "
        If Not UseMultiAcc Then
            ' A new range walk starts only in normal mode, with an upper account chosen and no
            ' walk already running.
            If acAccountTo.SelectedRow IsNot Nothing AndAlso (rbTypeNormal.Checked) Then
                AccTools.SharedData.dsoAccounts.AccList.DefaultView.Sort = "Code"
                ' Code is compared as text, and the view is sorted by Code, so the walk goes in
                ' code order. acAccount must also have a selected row here. The level condition
                ' added below keeps only accounts of this book's level; for a common ledger that
                ' is ControlID>0 AND DetailID1=0.
                AccTools.SharedData.dsoAccounts.AccList.DefaultView.RowFilter = " Code >= '" & acAccount.SelectedRow("Code") & "' AND Code <= '" & acAccountTo.SelectedRow("Code") & "'"

                Select Case _Type
                    Case AccTools.AccTypes.BookType.RootLedger
                        AccTools.SharedData.dsoAccounts.AccList.DefaultView.RowFilter &= " AND ControlID=0 "

                    Case AccTools.AccTypes.BookType.CommonLedger
                        AccTools.SharedData.dsoAccounts.AccList.DefaultView.RowFilter &= " AND ControlID>0 AND DetailID1=0"

                    Case AccTools.AccTypes.BookType.DetailedLedger
                        AccTools.SharedData.dsoAccounts.AccList.DefaultView.RowFilter &= " AND DetailID1>0 AND DetailID2=0"

                    Case AccTools.AccTypes.BookType.DoubleDetailedLedger
                        AccTools.SharedData.dsoAccounts.AccList.DefaultView.RowFilter &= " AND DetailID2>0"

                End Select
                ' If three accounts match, calls one and two use rows 0 and 1 and return True.
                ' Call three uses row 2, clears the view filter and returns False. If none match,
                ' the single picked account is used instead.
                UseMultiAcc = AccTools.SharedData.dsoAccounts.AccList.DefaultView.Count > 0
                LastRowIndex = 0
            End If
        End If
        If UseMultiAcc Then
            UseRow = AccTools.SharedData.dsoAccounts.AccList.DefaultView(LastRowIndex).Row
            LastRowIndex += 1
            If LastRowIndex >= AccTools.SharedData.dsoAccounts.AccList.DefaultView.Count Then
                AccTools.SharedData.dsoAccounts.AccList.DefaultView.RowFilter = ""
                UseMultiAcc = False
            End If
        Else
            ' Clearing the filter here removes any filter left on the shared view before falling
            ' back to acAccount's row.
            AccTools.SharedData.dsoAccounts.AccList.DefaultView.RowFilter = ""
            UseRow = acAccount.SelectedRow
        End If
        Select Case _Type
            Case AccTools.AccTypes.BookType.RootLedger
                ' In normal mode the filter matches the row's own level columns, from TotalID down
                ' to this book's level. In the other mode the row's ID is matched against the one
                ' column for this level: TotalID, ControlID, DetailID1 or DetailID2.
                If rbTypeNormal.Checked Then
                    ' When AccForm holds more than one control, its account pickers replace UseRow
                    ' entirely. The group opens with 1=0 so each picker can add an OR term, and
                    ' with no picker chosen it matches nothing. For example, TotalIDs 5 and 7 give
                    ' AND (1=0 OR TotalID=5 OR TotalID=7).
                    If AccForm.Count > 1 Then
                        Filter1 &= " AND (1=0"
                        For Each ctrl As Control In AccForm.Controls
                            ' The exact-type test skips controls whose type derives from
                            ' AccAccountFull.
                            If ctrl.GetType Is GetType(AccTools.AccAccountFull) Then
                                Dim Acc As AccTools.AccAccountFull = ctrl
                                If Acc.SelectedRow IsNot Nothing Then Filter1 &= " OR TotalID=" & Acc.SelectedRow("TotalID")
                            End If
                        Next ctrl
                        Filter1 &= ")"
                    Else
                        If UseRow IsNot Nothing Then Filter1 &= " AND TotalID=" & UseRow("TotalID")
                    End If
                Else
                    If AccForm.Count > 1 Then
                        Filter1 &= " AND (1=0"
                        For Each ctrl As Control In AccForm.Controls
                            If ctrl.GetType Is GetType(AccTools.AccAccountFull) Then
                                Dim Acc As AccTools.AccAccountFull = ctrl
                                If Acc.SelectedRow IsNot Nothing Then Filter1 &= " OR TotalID=" & Acc.SelectedRow("ID")
                            End If
                        Next ctrl
                        Filter1 &= ")"
                    Else
                        If UseRow IsNot Nothing Then Filter1 &= " AND TotalID=" & UseRow("ID")
                    End If
                End If
            Case AccTools.AccTypes.BookType.CommonLedger
                If rbTypeNormal.Checked Then
                    If AccForm.Count > 1 Then
                        Filter1 &= " AND (1=0"
                        For Each ctrl As Control In AccForm.Controls
                            If ctrl.GetType Is GetType(AccTools.AccAccountFull) Then
                                Dim Acc As AccTools.AccAccountFull = ctrl
                                If Acc.SelectedRow IsNot Nothing Then Filter1 &= " OR (TotalID=" & Acc.SelectedRow("TotalID") & " AND ControlID=" & Acc.SelectedRow("ControlID") & ")"

                            End If
                        Next ctrl
                        Filter1 &= ")"
                    Else
                        If UseRow IsNot Nothing Then Filter1 &= " AND TotalID=" & UseRow("TotalID") & " AND ControlID=" & UseRow("ControlID")
                    End If
                Else
                    If AccForm.Count > 1 Then
                        Filter1 &= " AND (1=0"
                        For Each ctrl As Control In AccForm.Controls
                            If ctrl.GetType Is GetType(AccTools.AccAccountFull) Then
                                Dim Acc As AccTools.AccAccountFull = ctrl
                                If Acc.SelectedRow IsNot Nothing Then Filter1 &= " OR ControlID=" & Acc.SelectedRow("ID")
                            End If
                        Next ctrl
                        Filter1 &= ")"
                    Else
                        If UseRow IsNot Nothing Then Filter1 &= " AND ControlID=" & UseRow("ID")
                    End If
                End If
            Case AccTools.AccTypes.BookType.DetailedLedger
                If rbTypeNormal.Checked Then
                    If AccForm.Count > 1 Then
                        Filter1 &= " AND (1=0"
                        For Each ctrl As Control In AccForm.Controls
                            If ctrl.GetType Is GetType(AccTools.AccAccountFull) Then
                                Dim Acc As AccTools.AccAccountFull = ctrl
                                If Acc.SelectedRow IsNot Nothing Then
                                    Filter1 &= " OR (TotalID=" & Acc.SelectedRow("TotalID") &
                                              " AND ControlID=" & Acc.SelectedRow("ControlID") &
                                              " AND DetailID1=" & Acc.SelectedRow("DetailID1") & ")"
                                End If
                            End If
                        Next ctrl
                        Filter1 &= ")"
                    Else
                        If UseRow IsNot Nothing Then
                            Filter1 &= " AND TotalID=" & UseRow("TotalID") &
                                              " AND ControlID=" & UseRow("ControlID") &
                                              " AND DetailID1=" & UseRow("DetailID1")
                        End If
                    End If
                Else
                    If AccForm.Count > 1 Then
                        Filter1 &= " AND (1=0"
                        For Each ctrl As Control In AccForm.Controls
                            If ctrl.GetType Is GetType(AccTools.AccAccountFull) Then
                                Dim Acc As AccTools.AccAccountFull = ctrl
                                If Acc.SelectedRow IsNot Nothing Then Filter1 &= " OR DetailID1=" & Acc.SelectedRow("ID")
                            End If
                        Next ctrl
                        Filter1 &= ")"
                    Else

                        If UseRow IsNot Nothing Then Filter1 &= " AND DetailID1=" & UseRow("ID")
                    End If
                End If
            Case AccTools.AccTypes.BookType.DoubleDetailedLedger
                If rbTypeNormal.Checked Then
                    If AccForm.Count > 1 Then
                        Filter1 &= " AND (1=0"
                        For Each ctrl As Control In AccForm.Controls
                            If ctrl.GetType Is GetType(AccTools.AccAccountFull) Then
                                Dim Acc As AccTools.AccAccountFull = ctrl
                                If Acc.SelectedRow IsNot Nothing Then
                                    Filter1 &= " OR (TotalID=" & Acc.SelectedRow("TotalID") &
                                              " AND ControlID=" & Acc.SelectedRow("ControlID") &
                                              " AND DetailID1=" & Acc.SelectedRow("DetailID1") &
                                              " AND DetailID2=" & Acc.SelectedRow("DetailID2") & ")"
                                End If
                            End If
                        Next ctrl
                        Filter1 &= ")"
                    Else

                        If UseRow IsNot Nothing Then
                            Filter1 &= " AND TotalID=" & UseRow("TotalID") &
                                              " AND ControlID=" & UseRow("ControlID") &
                                              " AND DetailID1=" & UseRow("DetailID1") &
                                              " AND DetailID2=" & UseRow("DetailID2")
                        End If
                    End If
                Else
                    If AccForm.Count > 1 Then
                        Filter1 &= " AND (1=0"
                        For Each ctrl As Control In AccForm.Controls
                            If ctrl.GetType Is GetType(AccTools.AccAccountFull) Then
                                Dim Acc As AccTools.AccAccountFull = ctrl
                                If Acc.SelectedRow IsNot Nothing Then Filter1 &= " OR DetailID2=" & Acc.SelectedRow("ID")
                            End If
                        Next ctrl
                        Filter1 &= ")"
                    Else

                        If UseRow IsNot Nothing Then Filter1 &= " AND DetailID2=" & UseRow("ID")
                    End If
                End If
            Case AccTools.AccTypes.BookType.JounalLedger
                ' The journal ledger gets no account condition; only rows with a positive ID pass.
                Filter1 &= " AND ID>0 "
        End Select
        ' Show disables acGoodsType for the journal ledger, so after Show this block is skipped
        ' there.
        If acGoodsType.Enabled AndAlso acGoodsType.SelectedRow IsNot Nothing Then
            With CType(acGoodsType.SelectedRow, AccWinData.dsAccounts.AccListRow)
                ' The first subquery adds only the nonzero lower levels, so a goods type at
                ' ControlID level matches every detail under it. For example, TotalID 3, ControlID
                ' 4 and DetailID1 0 give TotalID=3 AND ControlID=4.
                Filter1 &= " AND ( ItemID in (Select DocItemID from AccSelAndBuyForm1 WITH(NOLOCK) where TotalID=" & .TotalID
                If .ControlID > 0 Then Filter1 &= " AND ControlID=" & .ControlID
                If .DetailID1 > 0 Then Filter1 &= " AND DetailID1=" & .DetailID1
                If .DetailID2 > 0 Then Filter1 &= " AND DetailID2=" & .DetailID2

                Filter1 &= ")"
                ' The second subquery compares all four Order columns exactly, zeros included. Its
                ' three closing parentheses end the inner subquery, this subquery and the group
                ' opened above.
                Filter1 &= "       OR ItemID in (Select DocItemID from AccSellFactorTrucks WITH(NOLOCK) where SellFactorID in (Select ID from AccSellFactor WITH(NOLOCK) WHERE OrderTotalID=" & .TotalID & " AND OrderControlID=" & .ControlID & " AND OrderDetailID1=" & .DetailID1 & " AND OrderDetailID2=" & .DetailID2 & " )))"
            End With
        End If

        ' A ticked cbPermanent keeps only rows with IsPermanent=0.
        If cbPermanent.Checked Then
            Filter1 &= " AND IsPermanent=0 "
        End If

        ' Each unticked box removes the rows with its Flags value: 0, 2 or 3. With all three
        ' ticked, no Flags condition is added.
        If Not cbNote.Checked Then
            Filter1 &= " and Flags <> 0 "
        End If
        If Not cbInitial.Checked Then
            Filter1 &= " and Flags <> 2 "
        End If
        If Not cbTerminator.Checked Then
            Filter1 &= " and Flags <> 3 "
        End If

        ' Filter is copied from Filter1 before the range bounds are added, so the two share every
        ' account, goods and flag condition and differ only in the range. For example, documents
        ' 100 to 200 give Filter ending Number < 100 and Filter1 ending Number >= 100 AND Number
        ' <=200.
        If rbByDate.Checked Then
            ' Dates are sent as Gregorian yyyy/MM/dd text and parsed by SQL Server style 111,
            ' which uses that same year/month/day order.
            Filter = Filter1 & " AND DocDate <  Convert(datetime,'" & txtDateFrom.DateValue.GeorgianValue.ToString("yyyy/MM/dd") & "', 111)"
            Filter1 &= " AND DocDate >=  Convert(datetime,'" & txtDateFrom.DateValue.GeorgianValue.ToString("yyyy/MM/dd") & "', 111)" & " AND DocDate <= Convert(datetime,'" & txtDateTo.DateValue.GeorgianValue.ToString("yyyy/MM/dd 23:59.99") & "', 111)"
        ElseIf rbByDocNo.Checked Then
            Filter = Filter1 & " AND Number < " & CStr(txtDocFrom.Value)
            Filter1 &= " AND Number >= " & CStr(txtDocFrom.Value) & " AND Number <=" & CStr(txtDocTo.Value)
        Else
            ' With neither a date nor a number range chosen, Filter1 gets no range bound, while
            ' Filter still stops before txtDateFrom.
            Filter = Filter1 & " AND DocDate <  Convert(datetime,'" & txtDateFrom.DateValue.GeorgianValue.ToString("yyyy/MM/dd") & "', 111)"
        End If
        ' The result tells whether the range walk is still open after this call, not whether a
        ' filter was built.
        Return UseMultiAcc
    End Function

End Class
