Imports AccWin.AccTools
Imports AccWin.AccReports

''' <summary>
''' The ledger shown on screen: a LedgerPanel on a main window, set up as a user would, its Show
''' button pressed, and the rows of the LedgerShow it opens read back (sample company 1403).
''' </summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class LedgerShowTests
    Inherits MainWindowTests

    ''' <summary>
    ''' Puts the journal layout setting back to 1 after every test. It lives in shared
    ''' configuration, and JournalAsksForTheLayoutAndShowsTheFactorOfEachItem raises it to 3.
    ''' JournalListsEveryItemWithItsAccount runs with this value and answers no dialog.
    ''' </summary>
    <TearDown>
    Public Sub ResetJournalLayout()
        SharedData.AppConfig.Global.JournalFactorNumShow = 1
    End Sub

    ''' <summary>
    ''' Opens a LedgerPanel as an MDI child of this test's main window for one book. An AccountID of
    ''' zero or less leaves the account box empty, which the journal tests use.
    ''' </summary>
    Private Function Panel(ByVal Type As AccTypes.BookType, ByVal AccountID As Long) As LedgerPanel
        Dim p As New LedgerPanel With {.MdiParent = Main}
        p.Show(Type)
        If AccountID > 0 Then p.acAccount.SelectedRow = Account(AccountID)
        Return p
    End Function

    Private Function Account(ByVal ID As Long) As DataRow
        ' Select returns the matching rows of the shared account list. Indexing (0) throws when no
        ' account has that ID, so a wrong ID fails while the panel is being set up.
        Return SharedData.dsoAccounts.AccList.Select("ID=" & ID)(0)
    End Function

    Private Function ShowLedger(ByVal p As LedgerPanel) As LedgerShow
        ' PerformClick runs the Show handler synchronously. The LedgerShow listed last among the
        ' children is taken as the one it opened, and Last throws if none was opened.
        p.btnShow.PerformClick()
        Return Main.MdiChildren.OfType(Of LedgerShow).Last
    End Function

    Private Function Find(ByVal f As Form, ByVal Name As String) As Object
        ' Passing True searches nested containers too, so controls inside panels are found by
        ' name. The result is Object so callers can read .Value late-bound, and (0) throws when
        ' the name is missing.
        Return f.Controls.Find(Name, True)(0)
    End Function

    ''' <summary>The values of one column, the opening row first.</summary>
    Private Function Col(ByVal f As LedgerShow, ByVal Name As String) As Object()
        ' Gives one cell value per grid row in display order. Row 0 is the opening row, so its
        ' number and credit read Nothing in the tests below.
        Return CType(Find(f, "dgvLedger"), DataGridView).Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(Name).Value).ToArray
    End Function

    <Test>
    Public Sub ByDateListsTheAccountsItemsWithTheRunningBalanceFromTheOpening()
        ' 1-03 receivables: 8,000,000 debit before 1403/02/15, then doc 4 (credit 8,000,000) and doc 8 (debit 6,400,000).
        Dim p As LedgerPanel = Panel(AccTypes.BookType.CommonLedger, 103)
        ' Date mode puts the debit made before the range into the opening row rather than listing
        ' it as an item.
        p.rbByDate.Checked = True
        p.txtDateFrom.DateValue = New FenletorLib.PersianDate(#5/4/2024#)
        p.txtDateTo.DateValue = New FenletorLib.PersianDate(#3/19/2025#)
        Dim f As LedgerShow = ShowLedger(p)
        Assert.That(Col(f, "colNumber"), [Is].EqualTo(New Object() {Nothing, 4, 8}))
        ' Running balance: opening 8,000,000; doc 4 credits 8,000,000 to bring it to 0; doc 8
        ' debits 6,400,000 to bring it to 6,400,000.
        Assert.That(Col(f, "colBalance"), [Is].EqualTo(New Object() {8000000, 0, 6400000}))
        ' Both non-zero balances carry the same side text, and the zero balance after doc 4 shows
        ' "-".
        Assert.That(Col(f, "colSide"), [Is].EqualTo(New Object() {"بدهکار", "-", "بدهکار"}))
        ' The sums count only the listed items: debit 6,400,000 from doc 8 and credit 8,000,000
        ' from doc 4. The closing balance also includes the opening: 8,000,000 + 6,400,000 −
        ' 8,000,000 = 6,400,000.
        Assert.That({Find(f, "lblSumDebit").Value, Find(f, "lblSumCredit").Value, Find(f, "lblBalance").Value}, [Is].EqualTo(New Object() {6400000, 8000000, 6400000}))
    End Sub

    <Test>
    Public Sub F10InTheAccountBoxShowsTheLedger()
        Dim p As LedgerPanel = Panel(AccTypes.BookType.CommonLedger, 102)
        ' txtCode is not public on the account control, so it is read by reflection.
        Dim box As Control = Setup.Member(p.acAccount, "txtCode")
        ' Sends the Windows key-down message (&H100) for F10 through PreProcessMessage, the path a
        ' key takes before the box handles it. Exactly one LedgerShow must open without the Show
        ' button being pressed.
        box.PreProcessMessage(Message.Create(box.Handle, &H100, New IntPtr(Keys.F10), IntPtr.Zero))
        Assert.That(Main.MdiChildren.OfType(Of LedgerShow).Count, [Is].EqualTo(1))
    End Sub

    <Test>
    Public Sub ByNumberStartsFromTheDocumentsBefore()
        ' 1-03 receivables: doc 3 (debit 8,000,000) before number 4, then docs 4 and 8.
        Dim p As LedgerPanel = Panel(AccTypes.BookType.CommonLedger, 103)
        ' Number mode treats documents numbered below txtDocFrom as the opening, so doc 3's
        ' 8,000,000 opens and docs 4 and 8 are listed.
        p.rbByDocNo.Checked = True
        p.txtDocFrom.Value = 4
        p.txtDocTo.Value = 9
        Dim f As LedgerShow = ShowLedger(p)
        Assert.That(Col(f, "colNumber"), [Is].EqualTo(New Object() {Nothing, 4, 8}))
        ' The opening row has no credit of its own. Doc 4's credit of 8,000,000 is what brings the
        ' balance to 0.
        Assert.That(Col(f, "colCredit"), [Is].EqualTo(New Object() {Nothing, 8000000, 0}))
        Assert.That(Col(f, "colBalance"), [Is].EqualTo(New Object() {8000000, 0, 6400000}))
    End Sub

    <Test>
    Public Sub CombinedReportsListTheItemsOfEveryCheckedCompany()
        ' 1-01 cash: debit 50,000,000 and credit 2,500,000 in 1403, debit 25,000,000 in 1402.
        AccToolsSettings.UseCombinedReports = True
        ' UseCombinedReports is shared, so Finally turns it off even when an assertion fails.
        Try
            Dim p As LedgerPanel = Panel(AccTypes.BookType.CommonLedger, 101)
            ' Clears the current-year box and checks every company box in pnlList. Debit is
            ' 50,000,000 + 25,000,000 = 75,000,000, credit is 2,500,000, and balance is 75,000,000
            ' − 2,500,000 = 72,500,000.
            CType(Setup.Member(p, "cbCurYear"), CheckBox).Checked = False
            For Each cb As CheckBox In CType(Setup.Member(p, "pnlList"), Control).Controls
                cb.Checked = True
            Next
            Dim f As LedgerShow = ShowLedger(p)
            Assert.That({Find(f, "lblSumDebit").Value, Find(f, "lblSumCredit").Value, Find(f, "lblBalance").Value}, [Is].EqualTo(New Object() {75000000, 2500000, 72500000}))
        Finally
            AccToolsSettings.UseCombinedReports = False
        End Try
    End Sub

    <Test>
    Public Sub JournalListsEveryItemWithItsAccount()
        ' No account is chosen for the journal.
        Dim p As LedgerPanel = Panel(AccTypes.BookType.JounalLedger, 0)
        p.rbByDocNo.Checked = True
        p.txtDocFrom.Value = 3
        p.txtDocTo.Value = 4
        Dim f As LedgerShow = ShowLedger(p)
        ' Docs 3 and 4 each list two items after the opening row.
        Assert.That(Col(f, "colNumber"), [Is].EqualTo(New Object() {Nothing, 3, 3, 4, 4}))
        ' Each description is prefixed with the item's account code in parentheses.
        Assert.That(Col(f, "colDescription")(1), [Is].EqualTo("(1-03-001-01) فروشگاه رضایی - فروش نسیه ذرت به فروشگاه رضایی"))
        Assert.That(Col(f, "colDescription")(2), Does.StartWith("(4-01) فروش کالا"))
        ' With the setting at 1, the factor column stays hidden.
        Assert.That(CType(Find(f, "dgvLedger"), DataGridView).Columns("colFactor").Visible, [Is].False)
    End Sub

    <Test>
    Public Sub JournalAsksForTheLayoutAndShowsTheFactorOfEachItem()
        ' A value of 3 makes the journal ask for its layout in a LedgerSelectFactorType dialog
        ' before showing.
        SharedData.AppConfig.Global.JournalFactorNumShow = 3
        Dim p As LedgerPanel = Panel(AccTypes.BookType.JounalLedger, 0)
        p.rbByDocNo.Checked = True
        p.txtDocFrom.Value = 2
        p.txtDocTo.Value = 3
        Dim asked As Boolean = False
        ' The dialog is modal and blocks ShowLedger. The timer's tick must run while it is open,
        ' so it can find the dialog and press btnFactor.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               Dim d As Form = Application.OpenForms.OfType(Of LedgerSelectFactorType).FirstOrDefault
                               ' Ticks that come before the dialog opens do nothing.
                               If d Is Nothing Then Exit Sub
                               asked = True
                               CType(Find(d, "btnFactor"), Button).PerformClick()
                           End Sub
        t.Start()
        Dim f As LedgerShow = ShowLedger(p)
        t.Stop()
        Assert.That(asked, [Is].True)
        ' Item 22 belongs to purchase factor 1, item 31 to sell factor 1.
        Assert.That(Col(f, "colFactor"), [Is].EqualTo(New Object() {Nothing, Nothing, 1, 1, Nothing}))
    End Sub

    <Test>
    Public Sub DoubleClickPassesTheRowsDocumentToThePanelsSubscriber()
        Dim p As LedgerPanel = Panel(AccTypes.BookType.CommonLedger, 103)
        Dim got As LedgerShow.ShowDocEvent = Nothing
        AddHandler p.ShowDocument, Sub(s, e) got = e
        Dim g As DataGridView = Find(ShowLedger(p), "dgvLedger")
        ' OnCellDoubleClick is protected, so it is invoked by reflection as a double-click on row
        ' 2. That row is doc 4's item: row 0 is the opening and row 1 is doc 3.
        GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g, {New DataGridViewCellEventArgs(2, 2)})
        Assert.That({got.DocID, got.DocNumber, got.TotalID, got.ControlID, got.DetailID1, got.DetailID2}, [Is].EqualTo(New Object() {4, 4, 1, 103, 1002, 10001}))
    End Sub

    <Test>
    Public Sub GoodsInfoGivesTheQuantitiesAndMeanPricesOfTheLedgersAccount()
        ' 1-04 stock with corn (6-01-001) as goods: docs 2 and 7 bring 1000 kg at 15,000 and 600 kg at 16,000.
        Dim p As LedgerPanel = Panel(AccTypes.BookType.CommonLedger, 104)
        ' Chooses account 1004 as the goods, so the ledger can report quantities.
        Find(p, "acGoodsType").SelectedRow = Account(1004)
        Dim f As LedgerShow = ShowLedger(p)
        Dim seen As Object() = Nothing
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               Dim d As Form = Application.OpenForms.OfType(Of AccountInfo).FirstOrDefault
                               ' Skips an AccountInfo that exists but is not yet visible. Closing
                               ' it lets the menu click return.
                               If d Is Nothing OrElse Not d.Visible Then Exit Sub
                               seen = {Find(d, "txtDebit").Value, Find(d, "txtCredit").Value, Find(d, "txtBuyMean").Value, Find(d, "txtSellMean").Value,
                                       Find(d, "txtRem").Value, Find(d, "lblRem").Text, Find(d, "txtDebit2").Value, Find(d, "txtBuyMean2").Value}
                               d.Close()
                           End Sub
        t.Start()
        CType(Find(f, "dgvLedger"), DataGridView).ContextMenuStrip.Items("miGoodsInfo").PerformClick()
        t.Stop()
        ' Quantity is 1000 + 600 = 1600. Buy mean is (15,000,000 + 9,600,000) / 1600 = 15,375.
        ' Nothing was sold. The second pair is the first scaled by 50: 1600 / 50 = 32 and 15,375 ×
        ' 50 = 768,750.
        Assert.That(seen, [Is].EqualTo(New Object() {1600, 0, 15375, 0, 1600, "واحد بدهکـار است.", 32, 768750}))
    End Sub
End Class
