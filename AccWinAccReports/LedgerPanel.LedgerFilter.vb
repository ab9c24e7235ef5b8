' Builds SQL WHERE fragments that pick the ledger rows for the report, returning them through
' three ByRef strings: FilterFull for the chosen period, FilterBefore for rows before it, and
' FilterNoDate with no period limit. When both ends of an account code range are chosen, the
' accounts in that range are handed out one per call. Two Static locals keep the position between
' calls, and the return value is True while more accounts remain. Each call puts the current
' account in UseRow. It then adds an account clause chosen by the book Type and rbTypeNormal,
' followed by goods, flag, cost-center and project clauses, and finally splits the result by date
' or document number.
Imports AccWin.AccTools

Partial Public Class LedgerPanel
    Inherits AccWin.AccTools.BaseForm

    ''' <summary>
    ''' The result is the walk state after this call. It is True when more accounts of the range
    ''' remain to be handed out. It is False after the last one, and also when no range is in use.
    ''' </summary>
    Public Function ComputeLedgerFilter(ByRef FilterFull As String, ByRef FilterBefore As String, ByRef FilterNoDate As String) As Boolean
        ' Static, so the value survives between calls on the same instance. True means a range
        ' walk is in progress, so the range is not rebuilt on the next call.
        Static UseMultiAcc As Boolean = False
        ' Position in the filtered, Code-sorted accounts view of the next account to hand out. It
        ' only has meaning while UseMultiAcc is True.
        Static LastRowIndex As Integer
        ' Seed condition that every row with a TotalID meets, so each later clause can simply be
        ' appended starting with AND.
        FilterFull = " not TotalID is null "
        Dim CostCenterFilter As String
        Dim ProjectFilter As String


        If UseMultiAcc = False Then
            ' A range walk starts only when both range ends have a selection and the normal type
            ' option is on. Otherwise the single account in acAccount is used.
            If acAccount.SelectedRow IsNot Nothing AndAlso acAccountTo.SelectedRow IsNot Nothing AndAlso (rbTypeNormal.Checked) Then
                ' Sorting by Code makes the walk visit accounts in code order. The range test
                ' below compares the quoted codes as strings.
                SharedData.dsoAccounts.AccList.DefaultView.Sort = "Code"
                SharedData.dsoAccounts.AccList.DefaultView.RowFilter = " Code >= '" & acAccount.SelectedRow.Item("Code") & "' AND Code <= '" & acAccountTo.SelectedRow.Item("Code") & "'"
                ' Narrows the range to accounts of the level this book reports on. Root needs
                ' ControlID 0; common needs a ControlID and no DetailID1; detailed needs DetailID1
                ' but no DetailID2; double detailed needs DetailID2.
                Select Case Type
                    Case AccTools.AccTypes.BookType.RootLedger
                        SharedData.dsoAccounts.AccList.DefaultView.RowFilter &= " AND ControlID=0 "
                    Case AccTools.AccTypes.BookType.CommonLedger
                        SharedData.dsoAccounts.AccList.DefaultView.RowFilter &= " AND ControlID>0 AND DetailID1=0"
                    Case AccTools.AccTypes.BookType.DetailedLedger
                        SharedData.dsoAccounts.AccList.DefaultView.RowFilter &= " AND DetailID1>0 AND DetailID2=0"
                    Case AccTools.AccTypes.BookType.DoubleDetailedLedger
                        SharedData.dsoAccounts.AccList.DefaultView.RowFilter &= " AND DetailID2>0"
                End Select
                ' An empty range leaves UseMultiAcc False, so this call falls back to the single account
                ' in acAccount.
                UseMultiAcc = SharedData.dsoAccounts.AccList.DefaultView.Count > 0
                LastRowIndex = 0
            End If
        End If


        If UseMultiAcc = True Then
            ' Example with three accounts in the range. The first call builds the view and hands
            ' out row 0, leaving the index at 1 and returning True. The second call hands out row
            ' 1 and returns True. The third hands out row 2; the index reaches 3, which equals the
            ' count, so the filter is cleared and False is returned.
            UseRow = SharedData.dsoAccounts.AccList.DefaultView.Item(LastRowIndex).Row
            LastRowIndex += 1
            ' After the last account the shared view's filter is cleared and UseMultiAcc reset, so the
            ' next call starts a fresh range.
            If LastRowIndex >= SharedData.dsoAccounts.AccList.DefaultView.Count Then
                SharedData.dsoAccounts.AccList.DefaultView.RowFilter = ""
                UseMultiAcc = False

            End If
        Else
            ' The single-account path also clears the shared view filter. A range that matched
            ' nothing therefore leaves no filter on the accounts view.
            SharedData.dsoAccounts.AccList.DefaultView.RowFilter = ""
            UseRow = acAccount.SelectedRow
        End If

        ' For each book level there are two matching styles. With rbTypeNormal, rows are matched
        ' on the selected account's key columns down to that level. With the other option, only
        ' that level's column is compared to the account's ID.
        Select Case Type
            Case AccTools.AccTypes.BookType.RootLedger
                If rbTypeNormal.Checked Then
                    ' With more than one entry in AccForm, the clause is built from every
                    ' AccAccountFull control in AccForm.Controls that has a selection, and UseRow
                    ' is ignored.
                    If AccForm.Count > 1 Then
                        ' The 1=0 seed lets each selected control add an OR term the same way. If
                        ' no control has a selection the group stays false, so no rows match.
                        FilterFull &= " AND (1=0"
                        For Each ctl As Control In AccForm.Controls
                            If ctl.GetType Is GetType(AccWin.AccTools.AccAccountFull) Then
                                Dim Acc As AccTools.AccAccountFull = ctl
                                If Acc.SelectedRow IsNot Nothing Then
                                    FilterFull &= " OR TotalID=" & Acc.SelectedRow.Item("TotalID")
                                End If
                            End If
                        Next
                        FilterFull &= ")"
                    Else
                        If UseRow IsNot Nothing Then
                            FilterFull &= " AND TotalID=" & UseRow.Item("TotalID")
                        End If
                    End If
                Else
                    ' The other option compares TotalID with the account's own ID column rather
                    ' than its TotalID column.
                    If AccForm.Count > 1 Then
                        FilterFull &= " AND (1=0"
                        For Each ctl As Control In AccForm.Controls
                            If ctl.GetType Is GetType(AccWin.AccTools.AccAccountFull) Then
                                Dim Acc As AccTools.AccAccountFull = ctl
                                If Acc.SelectedRow IsNot Nothing Then
                                    FilterFull &= " OR TotalID=" & Acc.SelectedRow.Item("ID")
                                End If
                            End If
                        Next
                        FilterFull &= ")"
                    Else
                        If UseRow IsNot Nothing Then
                            FilterFull &= " AND TotalID=" & UseRow.Item("ID")
                        End If
                    End If

                End If

            Case AccTools.AccTypes.BookType.CommonLedger
                If rbTypeNormal.Checked Then
                    If AccForm.Count > 1 Then
                        FilterFull &= " AND (1=0"
                        For Each ctl As Control In AccForm.Controls
                            If ctl.GetType Is GetType(AccWin.AccTools.AccAccountFull) Then
                                Dim Acc As AccTools.AccAccountFull = ctl
                                If Acc.SelectedRow IsNot Nothing Then
                                    ' For example, a selected row with TotalID 5 and ControlID 12
                                    ' adds " OR (TotalID=5 AND ControlID=12)".
                                    FilterFull &= " OR (TotalID=" & Acc.SelectedRow.Item("TotalID") & " AND ControlID=" & Acc.SelectedRow.Item("ControlID") & ")"
                                End If
                            End If
                        Next
                        FilterFull &= ")"
                    Else
                        If UseRow IsNot Nothing Then
                            FilterFull &= " AND TotalID=" & UseRow.Item("TotalID") & " AND ControlID=" & UseRow.Item("ControlID")
                        End If
                    End If
                Else
                    ' ControlID is compared with the account's ID, so the account's TotalID is not
                    ' needed here.
                    If AccForm.Count > 1 Then
                        FilterFull &= " AND (1=0"
                        For Each ctl As Control In AccForm.Controls
                            If ctl.GetType Is GetType(AccWin.AccTools.AccAccountFull) Then
                                Dim Acc As AccTools.AccAccountFull = ctl
                                If Acc.SelectedRow IsNot Nothing Then
                                    FilterFull &= " OR ControlID=" & Acc.SelectedRow.Item("ID")
                                End If
                            End If
                        Next
                        FilterFull &= ")"
                    Else
                        If UseRow IsNot Nothing Then
                            FilterFull &= " AND ControlID=" & UseRow.Item("ID")
                        End If
                    End If
                End If
            Case AccTools.AccTypes.BookType.DetailedLedger
                If rbTypeNormal.Checked Then
                    ' Same pattern one level deeper: TotalID, ControlID and DetailID1 must all
                    ' match the selected account.
                    If AccForm.Count > 1 Then
                        FilterFull &= " AND (1=0"
                        For Each ctl As Control In AccForm.Controls
                            If ctl.GetType Is GetType(AccWin.AccTools.AccAccountFull) Then
                                Dim Acc As AccTools.AccAccountFull = ctl
                                If Acc.SelectedRow IsNot Nothing Then
                                    FilterFull &= " OR (TotalID=" & Acc.SelectedRow.Item("TotalID") & " AND ControlID=" & Acc.SelectedRow.Item("ControlID") & " AND DetailID1=" & Acc.SelectedRow.Item("DetailID1") & ")"
                                End If
                            End If
                        Next
                        FilterFull &= ")"
                    Else
                        If UseRow IsNot Nothing Then
                            FilterFull &= " AND TotalID=" & UseRow.Item("TotalID") & " AND ControlID=" & UseRow.Item("ControlID") & " AND DetailID1=" & UseRow.Item("DetailID1")
                        End If
                    End If
                Else
                    ' DetailID1 is compared with the account's ID.
                    If AccForm.Count > 1 Then
                        FilterFull &= " AND (1=0"
                        For Each ctl As Control In AccForm.Controls
                            If ctl.GetType Is GetType(AccWin.AccTools.AccAccountFull) Then
                                Dim Acc As AccTools.AccAccountFull = ctl
                                If Acc.SelectedRow IsNot Nothing Then
                                    FilterFull &= " OR DetailID1=" & Acc.SelectedRow.Item("ID")
                                End If
                            End If
                        Next
                        FilterFull &= ")"
                    Else
                        If UseRow IsNot Nothing Then
                            FilterFull &= " AND DetailID1=" & UseRow.Item("ID")
                        End If
                    End If
                End If

            Case AccTools.AccTypes.BookType.DoubleDetailedLedger
                If rbTypeNormal.Checked Then
                    ' Deepest level: all four key columns of the selected account must match.
                    If AccForm.Count > 1 Then
                        FilterFull &= " AND (1=0"
                        For Each ctl As Control In AccForm.Controls
                            If ctl.GetType Is GetType(AccWin.AccTools.AccAccountFull) Then
                                Dim Acc As AccTools.AccAccountFull = ctl
                                If Acc.SelectedRow IsNot Nothing Then
                                    FilterFull &= " OR (TotalID=" & Acc.SelectedRow.Item("TotalID") & " AND ControlID=" & Acc.SelectedRow.Item("ControlID") & " AND DetailID1=" & Acc.SelectedRow.Item("DetailID1") & " AND DetailID2=" & Acc.SelectedRow.Item("DetailID2") & ")"
                                End If
                            End If
                        Next
                        FilterFull &= ")"
                    Else
                        If UseRow IsNot Nothing Then
                            FilterFull &= " AND TotalID=" & UseRow.Item("TotalID") & " AND ControlID=" & UseRow.Item("ControlID") & " AND DetailID1=" & UseRow.Item("DetailID1") & " AND DetailID2=" & UseRow.Item("DetailID2")
                        End If
                    End If
                Else
                    ' DetailID2 is compared with the account's ID.
                    If AccForm.Count > 1 Then
                        FilterFull &= " AND (1=0"
                        For Each ctl As Control In AccForm.Controls
                            If ctl.GetType Is GetType(AccWin.AccTools.AccAccountFull) Then
                                Dim Acc As AccTools.AccAccountFull = ctl
                                If Acc.SelectedRow IsNot Nothing Then
                                    FilterFull &= " OR DetailID2=" & Acc.SelectedRow.Item("ID")
                                End If
                            End If
                        Next
                        FilterFull &= ")"
                    Else
                        If UseRow IsNot Nothing Then
                            FilterFull &= " AND DetailID2=" & UseRow.Item("ID")
                        End If
                    End If

                End If
            ' The journal book adds no account clause and keeps only rows with a positive ID.
            Case AccTools.AccTypes.BookType.JounalLedger
                FilterFull &= " AND ID>0 "
        End Select

        ' With a goods type selected, rows are kept whose ItemID appears in either of two item
        ' sets. The outer parentheses hold both subqueries so their OR stays separate from the
        ' surrounding AND clauses.
        If acGoodsType.Enabled Then
            If Not acGoodsType.SelectedRow Is Nothing Then
                With CType(acGoodsType.SelectedRow, AccWinData.dsAccounts.AccListRow)
                    ' The first subquery always matches TotalID, and matches each deeper key only
                    ' when it is above zero. Choosing a higher-level account therefore takes in
                    ' all the items under it.
                    FilterFull &= " AND ( ItemID in (Select DocItemID from AccSelAndBuyForm1 WITH(NOLOCK) where TotalID=" & .TotalID

                    If .ControlID > 0 Then
                        FilterFull &= " AND ControlID=" & .ControlID
                    End If

                    If .DetailID1 > 0 Then
                        FilterFull &= " AND DetailID1=" & .DetailID1
                    End If

                    If .DetailID2 > 0 Then
                        FilterFull &= " AND DetailID2=" & .DetailID2
                    End If

                    FilterFull &= ")"

                    ' The second subquery compares all four order keys exactly, zeros included.
                    FilterFull &= "       OR ItemID in (Select DocItemID from AccSellFactorTrucks WITH(NOLOCK) where SellFactorID in (Select ID from AccSellFactor WITH(NOLOCK) WHERE OrderTotalID=" & .TotalID & " AND OrderControlID=" & .ControlID & " AND OrderDetailID1=" & .DetailID1 & " AND OrderDetailID2=" & .DetailID2 & " )))"


                End With
            End If
        End If
        ' When checked, only rows with IsPermanent 0 are kept.
        If cbPermanent.Checked = True Then
            FilterFull &= " AND IsPermanent=0 "
        End If
        ' Each unchecked box drops the rows with one Flags value: 0 for cbNote, 2 for cbInitial
        ' and 3 for cbTerminator.
        If cbNote.Checked = False Then
            FilterFull &= " and Flags <> 0 "
        End If
        If cbInitial.Checked = False Then
            FilterFull &= " and Flags <> 2 "
        End If
        If cbTerminator.Checked = False Then
            FilterFull &= " and Flags <> 3 "
        End If

        ' Defaults that match a null or non-negative value. They stay in effect when the feature
        ' is shown but no option or From selection narrows it.
        CostCenterFilter = "CostCenter is null OR  CostCenter > -1"
        ProjectFilter = "Project is null OR Project > -1"

        If SharedData.AppConfig.DefDocument.ShowCostCenter Then


            ' rbCostCenterDar keeps rows with a positive cost center, and rbCostCenterNaDar keeps
            ' rows with a null or zero one.
            If rbCostCenterDar.Checked = True Then
                CostCenterFilter = "CostCenter > 0"
            ElseIf rbCostCenterNaDar.Checked = True Then
                CostCenterFilter = "CostCenter is NULL OR CostCenter = 0"
            Else
                ' With no From selection the default remains. From alone matches that single ID.
                ' From and To take the IDs that SharedData.FindCostCenterIDs returns for the two
                ' codes and place them in an IN list.
                If Not acCostCenterFrom.SelectedRow Is Nothing Then
                    If acCostCenterTo.SelectedRow Is Nothing Then

                        CostCenterFilter = "CostCenter = " & acCostCenterFrom.SelectedRow.Item("ID")
                    Else
                        CostCenterFilter = "CostCenter in (" & SharedData.FindCostCenterIDs(acCostCenterFrom.SelectedRow.Item("Code"), acCostCenterTo.SelectedRow.Item("Code")) & ")"
                    End If
                End If
            End If
        End If

        ' Project filtering follows the same rules as cost center, using the project controls and
        ' SharedData.FindProjectIDs.
        If SharedData.AppConfig.DefDocument.ShowProject Then

            If rbProjectDar.Checked = True Then
                ProjectFilter = "Project > 0"
            ElseIf rbProjectNaDar.Checked = True Then
                ProjectFilter = "Project is null OR Project = 0"
            Else
                If Not acProjectFrom.SelectedRow Is Nothing Then
                    If acProjectTo.SelectedRow Is Nothing Then
                        ProjectFilter = "Project = " & acProjectFrom.SelectedRow.Item("ID")

                    Else
                        ProjectFilter = "Project in (" & SharedData.FindProjectIDs(acProjectFrom.SelectedRow.Item("Code"), acProjectTo.SelectedRow.Item("Code")) & ")"
                    End If
                End If
            End If
        End If

        ' Each filter is wrapped in parentheses because it may contain OR. Without them it would
        ' bind with the preceding AND clauses.
        If SharedData.AppConfig.DefDocument.ShowCostCenter Then
            FilterFull &= "AND (" & CostCenterFilter & ")"
        End If

        If SharedData.AppConfig.DefDocument.ShowProject Then
            FilterFull &= "AND (" & ProjectFilter & ")"
        End If


        ' Copy taken before any date or document-number limit is added.
        FilterNoDate = FilterFull

        ' Style 111 makes SQL Server read the text as yyyy/mm/dd. FilterBefore takes rows strictly
        ' before the From date, while FilterFull takes rows from the From date through the To day.
        If rbByDate.Checked Then
            FilterBefore = FilterFull & " AND DocDate <  Convert(datetime,'" & txtDateFrom.DateValue.GeorgianValue.ToString("yyyy/MM/dd") & "', 111)"
            FilterFull &= " AND DocDate >=  Convert(datetime,'" & txtDateFrom.DateValue.GeorgianValue.ToString("yyyy/MM/dd") & "', 111) AND DocDate <= Convert(datetime,'" & txtDateTo.DateValue.GeorgianValue.ToString("yyyy/MM/dd 23:59.99") & "', 111)"
        ElseIf rbByDocNo.Checked Then
            ' The same split by document Number: FilterBefore takes numbers below From, and
            ' FilterFull takes From through To inclusive.
            FilterBefore = FilterFull & " AND Number < " & txtDocFrom.Value
            FilterFull &= " AND Number >= " & txtDocFrom.Value & " AND Number <=" & txtDocTo.Value
        Else
            ' With neither option chosen, FilterFull gets no period limit, while FilterBefore
            ' still stops at the From date.
            FilterBefore = FilterFull & " AND DocDate <  Convert(datetime,'" & txtDateFrom.DateValue.GeorgianValue.ToString("yyyy/MM/dd") & "', 111)"
        End If
        Return UseMultiAcc
    End Function


End Class
