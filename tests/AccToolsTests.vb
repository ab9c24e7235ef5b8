Imports System.Reflection
Imports AccWin.AccReports
Imports AccWin.AccTools
Imports AccWinData
Imports FenletorLib

<TestFixture>
Public Class AccToolsTests

    ''' <summary>
    ''' Selects account rows with a DataTable.Select filter expression, ordered by Code, as typed
    ''' rows; no match gives an empty array, so callers that index (0) throw
    ''' IndexOutOfRangeException when the fixture lacks such an account.
    ''' </summary>
    Private Shared Function Accounts(ByVal LevelFilter As String) As dsAccounts.AccListRow()
        Return SharedData.dsoAccounts.AccList.Select(LevelFilter, "Code").Cast(Of dsAccounts.AccListRow).ToArray
    End Function

    Private Shared Function Level2() As dsAccounts.AccListRow()
        ' Accounts with a nonzero ControlID and a zero DetailID1; the tests take the first, or the
        ' first few, in code order.
        Return Accounts("ControlID>0 AND DetailID1=0")
    End Function

    Private Shared Function Query(ByVal Sql As String, ByVal ParamArray Values() As Object) As DataRow
        Dim t As New DataTable
        Using da As New SqlClient.SqlDataAdapter(Sql, SharedData.MainConnection)
            For i As Integer = 0 To Values.Length - 1
                da.SelectCommand.Parameters.AddWithValue("@p" & i, Values(i))
            Next
            da.Fill(t)
        End Using
        Return t.Rows(0)
    End Function

    ''' <summary>
    ''' Builds a panel of the given book type without showing it, for tests that only need its
    ''' filters.
    ''' </summary>
    Private Shared Function Panel(ByVal Type As AccTypes.BookType) As LedgerPanel
        Dim p As New LedgerPanel
        p.Type = Type
        Return p
    End Function

    ''' <summary>
    ''' ComputeLedgerFilter fills three strings by reference; they come back in the order period
    ''' filter, before-period filter, filter without date or number bounds, and its Boolean result
    ''' goes out through More.
    ''' </summary>
    Private Shared Function Filters(ByVal p As LedgerPanel, Optional ByRef More As Boolean = False) As String()
        Dim full As String = "", before As String = "", noDate As String = ""
        More = p.ComputeLedgerFilter(full, before, noDate)
        Return {full, before, noDate}
    End Function

    <Test>
    Public Sub PanelShowsOnlyWhatTheUsersRightsAllow()
        ' Users are switched around the asserts and admin is restored in Finally, so a failing
        ' assert does not leave later tests running as viewer or guest.
        Try
            Setup.LoadAs("viewer")
            Using p As New LedgerPanel
                p.Show(AccTypes.BookType.CommonLedger)
                Assert.IsTrue(p.Visible)
                Assert.AreEqual("  تهیه دفتر معین", p.Text)
                Assert.IsTrue(p.btnShow.Enabled)
                ' btnPrint is reached by name through Setup.Member; viewer may open and show the
                ' ledger but not print it.
                Assert.IsFalse(CType(Setup.Member(p, "btnPrint"), Button).Enabled)
            End Using
            Setup.LoadAs("guest")
            Using p As New LedgerPanel
                p.Show(AccTypes.BookType.JounalLedger)
                ' For guest, Show leaves the journal panel hidden.
                Assert.IsFalse(p.Visible)
            End Using
        Finally
            Setup.LoadAs("admin")
        End Try
    End Sub

    <Test>
    Public Sub PanelStartsAtTheFirstAndLastDocument()
        Using p As New LedgerPanel
            p.Show(AccTypes.BookType.RootLedger)
            Assert.AreEqual(#3/20/2024#, p.txtDateFrom.DateValue.GeorgianValue)
            Assert.AreEqual(#3/19/2025#, p.txtDateTo.DateValue.GeorgianValue)
            ' Per these asserts, 9 is the highest document number in the fixture: it bounds the
            ' from box and is the to box's value.
            Assert.AreEqual(9D, p.txtDocFrom.Maximum)
            Assert.AreEqual(9D, p.txtDocTo.Value)
        End Using
    End Sub

    <Test>
    Public Sub OneAccountByDateSelectsItsItemsInThePeriod()
        Dim acc As dsAccounts.AccListRow = Level2()(0)
        Using p As LedgerPanel = Panel(AccTypes.BookType.CommonLedger)
            p.acAccount.SelectedRow = acc
            p.rbByDate.Checked = True
            p.txtDateFrom.DateValue = New PersianDate(#3/20/2024#)
            p.txtDateTo.DateValue = New PersianDate(#12/31/2024#)
            Dim f() As String = Filters(p)
            StringAssert.Contains(" AND TotalID=" & acc.TotalID & " AND ControlID=" & acc.ControlID & " ", f(0))
            StringAssert.EndsWith(" AND DocDate >=  Convert(datetime,'2024/03/20', 111) AND DocDate <= Convert(datetime,'2024/12/31 23:59.99', 111)", f(0))
            ' The before-period filter keeps only the start bound, with a strict less-than, so it
            ' and the period filter share no row.
            StringAssert.EndsWith(" AND DocDate <  Convert(datetime,'2024/03/20', 111)", f(1))
            ' The expected count comes from the base table with its own half-open date bounds up
            ' to 2025-01-01 and rows with Flags 0 left out; the panel's filter runs against
            ' AccDocumentGoodsPhase2, and both counts must agree.
            Dim expected As Object = Query("SELECT COUNT(*) FROM AccDocumentGoods WHERE TotalID=@p0 AND ControlID=@p1 AND Flags<>0 AND DocDate>=@p2 AND DocDate<@p3",
                                           acc.TotalID, acc.ControlID, #3/20/2024#, #1/1/2025#)(0)
            ' A nonzero count keeps the comparison from passing on two empty results.
            Assert.That(expected, [Is].GreaterThan(0))
            Assert.AreEqual(expected, Query("SELECT COUNT(*) FROM AccDocumentGoodsPhase2 WITH(NOLOCK) WHERE " & f(0))(0))
        End Using
    End Sub

    <Test>
    Public Sub DatesTypedWithAllCheckedAreTheFiltersDates()
        Using p As New LedgerPanel
            p.Show(AccTypes.BookType.CommonLedger)
            p.acAccount.SelectedRow = Level2()(0)
            ' Focus is set before each typing and moved to btnShow afterwards, as a user would;
            ' the filter must carry the typed Persian dates, given Gregorian in the assert.
            p.txtDateFrom.Focus()
            p.txtDateFrom.Text = "1403/02/01"
            p.txtDateTo.Focus()
            p.txtDateTo.Text = "1403/05/31"
            p.btnShow.Focus()
            StringAssert.EndsWith(" AND DocDate >=  Convert(datetime,'2024/04/20', 111) AND DocDate <= Convert(datetime,'2024/08/21 23:59.99', 111)", Filters(p)(0))
        End Using
    End Sub

    <Test>
    Public Sub AccountRangeIsWalkedOneAccountAPass()
        ' The first three level-2 accounts in code order form the range from acAccount to
        ' acAccountTo.
        Dim range() As dsAccounts.AccListRow = Level2().Take(3).ToArray
        Using p As LedgerPanel = Panel(AccTypes.BookType.CommonLedger)
            p.acAccount.SelectedRow = range(0)
            CType(Setup.Member(p, "acAccountTo"), AccAccountFull).SelectedRow = range(2)
            ' Each Filters call moves one account further: pass i filters on range(i), and More
            ' stays True until the last account, so the third call gives False.
            For i As Integer = 0 To 2
                Dim more As Boolean
                Dim f() As String = Filters(p, more)
                StringAssert.Contains(" AND TotalID=" & range(i).TotalID & " AND ControlID=" & range(i).ControlID & " ", f(0))
                Assert.AreEqual(i < 2, more)
            Next
            ' Walking the range must leave no RowFilter on the shared AccList's default view.
            Assert.AreEqual("", SharedData.dsoAccounts.AccList.DefaultView.RowFilter)
            ' An end account without a start one walks no range.
            p.acAccount.SelectedRow = Nothing
            Dim rest As Boolean
            StringAssert.DoesNotContain("ControlID=", Filters(p, rest)(0))
            Assert.IsFalse(rest)
        End Using
    End Sub

    <Test>
    Public Sub AnotherBookAfterTheJournalShowsTheAccountPanelsAgain()
        Using p As New LedgerPanel
            p.Show(AccTypes.BookType.JounalLedger)
            p.Show(AccTypes.BookType.CommonLedger)
            For Each name As String In {"Panel6", "Panel7", "Panel8"}
                ' Each panel is fetched by name, and the name is passed as the assert message so a
                ' failure tells which one.
                Assert.IsTrue(CType(Setup.Member(p, name), Panel).Visible, name)
            Next
        End Using
    End Sub

    <Test>
    Public Sub SeveralAccountsOfSelectAccountsAreJoinedByOr()
        Dim accs() As dsAccounts.AccListRow = Level2()
        Using p As LedgerPanel = Panel(AccTypes.BookType.CommonLedger)
            ' The first two account pickers on AccForm take one account each; AccForm.Count
            ' follows the number of accounts chosen.
            Dim pickers() As AccAccountFull = p.AccForm.Controls.OfType(Of AccAccountFull).ToArray
            pickers(0).SelectedRow = accs(0)
            pickers(1).SelectedRow = accs(1)
            Assert.AreEqual(2, p.AccForm.Count)
            ' The accounts are ORed after a leading 1=0, so each added account widens the filter
            ' from matching nothing.
            StringAssert.Contains(" AND (1=0 OR (TotalID=" & accs(0).TotalID & " AND ControlID=" & accs(0).ControlID & ") OR (TotalID=" &
                                  accs(1).TotalID & " AND ControlID=" & accs(1).ControlID & "))", Filters(p)(0))
            p.AccForm.Clear()
            Assert.AreEqual(0, p.AccForm.Count)
        End Using
    End Sub

    <Test>
    Public Sub GoodsAccountAddsItsItemsOnly()
        ' Per the asserts below, this goods account's ids are TotalID 6, ControlID 601 and
        ' DetailID1 1004, and three fixture rows match its filter.
        Dim goods As dsAccounts.AccListRow = Accounts("Code='6-01-001'")(0)
        Using p As LedgerPanel = Panel(AccTypes.BookType.CommonLedger)
            CType(Setup.Member(p, "acGoodsType"), AccAccountFull).SelectedRow = goods
            Dim f As String = Filters(p)(0)
            StringAssert.Contains(" AND ( ItemID in (Select DocItemID from AccSelAndBuyForm1 WITH(NOLOCK) where TotalID=6 AND ControlID=601 AND DetailID1=1004)", f)
            StringAssert.Contains("WHERE OrderTotalID=6 AND OrderControlID=601 AND OrderDetailID1=1004 AND OrderDetailID2=0 )))", f)
            Assert.AreEqual(3, Query("SELECT COUNT(*) FROM AccDocumentGoodsPhase2 WITH(NOLOCK) WHERE " & f)(0))
        End Using
    End Sub

    <Test>
    Public Sub CostCenterRangeAndProjectOptions()
        ' AppConfig is shared, so both flags are saved here and put back in Finally, leaving later
        ' tests with the values they had.
        Dim config As AppConfiguration.DefDocumentSection = SharedData.AppConfig.DefDocument
        Dim shown() As Boolean = {config.ShowCostCenter, config.ShowProject}
        Try
            config.ShowCostCenter = True
            config.ShowProject = True
            ' Cost centers in code order; the first two are adjacent, so a range from one to the
            ' other lists exactly their two IDs.
            Dim centers() As DataRow = SharedData.CostCenters.Select("", "Code")
            Dim acc As dsAccounts.AccListRow = Accounts("ControlID=102 AND DetailID1=0")(0)
            Using p As LedgerPanel = Panel(AccTypes.BookType.CommonLedger)
                p.acAccount.SelectedRow = acc
                CType(Setup.Member(p, "cbNote"), CheckBox).Checked = True
                p.acCostCenterFrom.SelectedRow = centers(0)
                p.acCostCenterTo.SelectedRow = centers(1)
                p.rbProjectRange.Checked = False
                p.rbProjectNaDar.Checked = True
                Dim f As String = Filters(p)(0)
                StringAssert.Contains("AND (CostCenter in (" & centers(0)("ID") & "," & centers(1)("ID") & "))", f)
                StringAssert.Contains("AND (Project is null OR Project = 0)", f)
                ' With no end center the range becomes equality on the start center, and the
                ' project choice moves from none (null or 0) to any (greater than 0).
                p.acCostCenterTo.SelectedRow = Nothing
                p.rbProjectNaDar.Checked = False
                p.rbProjectDar.Checked = True
                f = Filters(p)(0)
                StringAssert.Contains("AND (CostCenter = " & centers(0)("ID") & ")", f)
                StringAssert.Contains("AND (Project > 0)", f)
                Dim expected As Object = Query("SELECT COUNT(*) FROM AccDocumentGoods WHERE TotalID=@p0 AND ControlID=@p1 AND CostCenter=@p2 AND Project > 0",
                                               acc.TotalID, acc.ControlID, centers(0)("ID"))(0)
                Assert.That(expected, [Is].GreaterThan(0))
                Assert.AreEqual(expected, Query("SELECT COUNT(*) FROM AccDocumentGoodsPhase2 WITH(NOLOCK) WHERE " & f)(0))
            End Using
        Finally
            config.ShowCostCenter = shown(0)
            config.ShowProject = shown(1)
        End Try
    End Sub

    <Test>
    Public Sub ByDocumentNumberSplitsAtTheFirstNumber()
        Using p As LedgerPanel = Panel(AccTypes.BookType.RootLedger)
            ' The first account with ControlID 0, in code order.
            p.acAccount.SelectedRow = Accounts("ControlID=0")(0)
            p.rbByAll.Checked = False
            p.rbByDocNo.Checked = True
            p.txtDocFrom.Value = 2
            p.txtDocTo.Value = 5
            Dim f() As String = Filters(p)
            StringAssert.EndsWith(" AND Number >= 2 AND Number <=5", f(0))
            StringAssert.EndsWith(" AND Number < 2", f(1))
            ' The before-number filter is the unbounded filter plus only the lower number bound,
            ' as a strict less-than.
            Assert.AreEqual(f(2) & " AND Number < 2", f(1))
        End Using
    End Sub

    <Test>
    Public Sub ComputedAccountRowsArePercentsOfBalanceDebitOrCredit()
        Dim acc As dsAccounts.AccListRow = Level2()(0)
        ' Debit and credit totals of the account over the whole table; CDec throws if the account
        ' has no rows, since SUM then gives NULL.
        Dim sums As DataRow = Query("SELECT SUM(Debit), SUM(Credit) FROM AccDocumentGoods WHERE TotalID=@p0 AND ControlID=@p1", acc.TotalID, acc.ControlID)
        Dim deb As Decimal = CDec(sums(0)), cred As Decimal = CDec(sums(1))
        Using f As New DefineComputedAccount
            ' As the asserts read them, the sixth argument is a percent and the seventh picks the
            ' base: 0 the balance (credit less debit), 1 the debit, 2 the credit.
            f.dtAccounts.AddAccChequeAccountsRow(1, acc.TotalID, acc.ControlID, 0, 0, 50D, 0)
            f.dtAccounts.AddAccChequeAccountsRow(2, acc.TotalID, acc.ControlID, 0, 0, 100D, 1)
            f.dtAccounts.AddAccChequeAccountsRow(3, acc.TotalID, acc.ControlID, 0, 0, 10D, 2)
            f.Show()
            Dim value = Function(n As Integer) CType(Setup.Member(f, "txtValue0" & n), AccNumber2).Value
            Assert.That(deb + cred, [Is].GreaterThan(0))
            ' For example, with debit 300 and credit 500, row 1 is 50% of 200 = 100, row 2 is 300
            ' and row 3 is 10% of 500 = 50, while the fourth box, with no row, stays 0.
            Assert.AreEqual((cred - deb) / 2, value(1))
            Assert.AreEqual(deb, value(2))
            Assert.AreEqual(cred / 10, value(3))
            Assert.AreEqual(0D, value(4))
            Assert.AreEqual(value(1) + value(2) + value(3), CType(Setup.Member(f, "lblSum"), AccRialLabel).Value)
        End Using
    End Sub

    <Test>
    Public Sub YearListsThatYearsDatabases()
        ' Year 1402 yields only its own database, as "year,name" text; year 0 yields a list that
        ' holds both years.
        Assert.AreEqual(New Object() {"1402,AccWin 1402"}, PublicValues.AccWinDatabaseList(1402).ToArray)
        CollectionAssert.IsSubsetOf(New Object() {"1402,AccWin 1402", "1403,AccWin 1403"}, PublicValues.AccWinDatabaseList(0))
    End Sub

    <Test>
    Public Sub PickerFindsATypedCodeOnlyAtItsLevel()
        Dim acc As dsAccounts.AccListRow = Level2()(0)
        Using ac As New AccAccountFull With {.SelectionLevel = ListLevel.Level2}
            Dim selected As DataRow = Nothing
            ' AccSelected hands the chosen row through e.Row; the handler keeps it for the
            ' asserts.
            AddHandler ac.AccSelected, Sub(s, e) selected = e.Row
            Dim code As TextBox = Setup.Member(ac, "txtCode")
            ' The non-public KeyDown handler is fetched by reflection and invoked with Enter,
            ' standing in for a key press on txtCode.
            Dim enter As MethodInfo = ac.GetType.GetMethod("txtCode_KeyDown", BindingFlags.Instance Or BindingFlags.NonPublic)
            code.Text = acc.Code
            enter.Invoke(ac, {code, New KeyEventArgs(Keys.Enter)})
            Assert.AreSame(acc, selected)
            Assert.AreSame(acc, ac.SelectedRow)
            ' This is the code of the row with the same TotalID and zero lower ids, which is not
            ' at the picker's Level2, so Enter leaves SelectedRow empty.
            code.Text = SharedData.FindAccListRow(acc.TotalID, 0, 0, 0, True, False).Code
            enter.Invoke(ac, {code, New KeyEventArgs(Keys.Enter)})
            Assert.IsNull(ac.SelectedRow)
        End Using
    End Sub
End Class
