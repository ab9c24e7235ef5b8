Imports System.Drawing.Printing
Imports AccWin.AccReports
Imports AccWin.AccTools
Imports AccWinData
Imports FenletorLib
Imports FenletorTools

<TestFixture>
Public Class LedgerPrintTests
    Inherits MainWindowTests

    ''' <summary>
    ''' The level-1 ledger panel of an account from 1403/01/13 to the year's end, in the main window.
    ''' </summary>
    Private Function Panel(ByVal Code As String) As LedgerPanel
        Dim p As New LedgerPanel
        p.MdiParent = Main
        p.Show(AccTypes.BookType.RootLedger)
        p.acAccount.SelectedRow = SharedData.dsoAccounts.AccList.Select("Code='" & Code & "'")(0)
        p.rbByDate.Checked = True
        p.txtDateFrom.DateValue = New PersianDate(#4/1/2024#)
        p.txtDateTo.DateValue = New PersianDate(#3/19/2025#)
        Return p
    End Function

    ''' <summary>
    ''' Clicks Print, takes the options as they are (preview) and returns the document the preview shows.
    ''' </summary>
    Private Function Print(ByVal p As LedgerPanel) As LedgerPrint.LedgerDocument
        Using ok As New Timer With {.Interval = 50}
            AddHandler ok.Tick, Sub() Application.OpenForms.OfType(Of PrinterOptions).ToList.ForEach(Sub(f) f.DialogResult = DialogResult.OK)
            ok.Start()
            CType(Setup.Member(p, "btnPrint"), Button).PerformClick()
        End Using
        Return Main.MdiChildren.OfType(Of PrintPreviewDialog).Last.Document
    End Function

    ''' <summary>
    ''' Lays the pages out as the preview does and notes the sums each page carries on.
    ''' </summary>
    Private Class PageSums
        Inherits PreviewPrintController
        Public ReadOnly Carried As New List(Of Decimal())

        Public Overrides Sub OnEndPage(ByVal document As PrintDocument, ByVal e As PrintPageEventArgs)
            Dim d As LedgerPrint.LedgerDocument = document
            Carried.Add({d.CarriedDebit, d.CarriedCredit})
            MyBase.OnEndPage(document, e)
        End Sub
    End Class

    ' Account 1 from 1403/01/13 holds 9 items (notes left out): debit 62,000,000, credit 35,100,000; before
    ' it the opening debit 250,000,000. Brief groups them per document and side (8 rows); brief by 30 days
    ' per period from the start and side (6 rows).
    <TestCase("detailed", 9)>
    <TestCase("brief", 8)>
    <TestCase("full", 8)>
    <TestCase("bydate", 6)>
    Public Sub EachModeHandsTheAccountsRowsAndPreviousSumsToThePreview(ByVal Mode As String, ByVal Rows As Integer)
        Dim p As LedgerPanel = Panel("1")
        CType(Setup.Member(p, If(Mode = "bydate", "rbBriefByDate", If(Mode = "detailed", "rbDetailed", "rbBrief"))), RadioButton).Checked = True
        CType(Setup.Member(p, "cbFullAccount"), CheckBox).Checked = Mode = "full"
        p.txtBriefByDateDays.Value = 30
        Dim doc As LedgerPrint.LedgerDocument = Print(p)
        Assert.AreEqual(Rows, doc.Table.Count)
        Assert.AreEqual(62000000D, doc.Table.Sum(Function(r) r.Debit))
        Assert.AreEqual(35100000D, doc.Table.Sum(Function(r) r.Credit))
        Assert.AreEqual(250000000D, doc.SumDebitValue)
        Assert.AreEqual(0D, doc.SumCreditValue)
        Dim controls = doc.Table.Select(Function(r) r.ControlID).Distinct.OrderBy(Function(x) x).ToArray
        CollectionAssert.AreEqual(If(Mode = "brief" OrElse Mode = "bydate", {0}, {101, 102, 103, 104, 105}), controls)
        If Mode = "bydate" Then Assert.IsTrue(doc.Table.All(Function(r) (r.DocDate - #4/1/2024#).Days Mod 30 = 0))
    End Sub

    <TestCase("1", 41, "2024-07-05")>
    <TestCase("1", 31, "2024-06-13")>
    <TestCase("2", 22, "2024-06-02")>
    Public Sub DueDateModeKeepsTheRowsDueInTheRange(ByVal Code As String, ByVal ItemID As Long, ByVal Due As Date)
        ' Cheque 123456 is due 1403/04/15 by its description; the sell factor's buyer pays 45 days after
        ' 1403/02/10; the purchase factor is paid 60 days after 1403/01/15.
        Dim p As LedgerPanel = Panel(Code)
        p.rbByEndDate.Checked = True
        p.txtEndDateFrom.DateValue = New PersianDate(Due)
        p.txtEndDateTo.DateValue = New PersianDate(Due)
        Dim doc As LedgerPrint.LedgerDocument = Print(p)
        CollectionAssert.AreEqual({ItemID}, doc.Table.Select(Function(r) r.ItemID))
        Assert.AreEqual(Due, doc.Table(0).EndDate)
    End Sub

    <Test>
    Public Sub BriefJournalSplitsALineWhoseAccountHasNoHeading()
        ' Document 10 holds one line, with both sides, of total account 9, which has no heading.
        Setup.Execute("INSERT INTO AccDocumentGoods (ID, Number, UserNumber, DocDate, Flags, IsPermanent, ItemID, TotalID, ControlID, DetailID1, DetailID2, Credit, Debit, Description, RelationID, ShowOrder) " &
                      "VALUES (@p0, @p0, @p0, @p1, 1, 0, @p2, 9, 0, 0, 0, @p3, @p4, @p5, 0, 1)", 10, "2025-02-19 00:00:00", 101, 500000D, 300000D, "حساب بی سرفصل")
        Dim errors As Integer = 0
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(b) b.Text = "خطا").ToList
                                   errors += 1
                                   box.DialogResult = DialogResult.OK
                               Next
                           End Sub
        t.Start()
        Try
            ' Printed from this company, and with combined reports from the checked one.
            For Each combined As Boolean In {False, True}
                AccToolsSettings.UseCombinedReports = combined
                Dim p As New LedgerPanel With {.MdiParent = Main}
                p.Show(AccTypes.BookType.JounalLedger)
                CType(Setup.Member(p, "cbCurYear"), CheckBox).Checked = False
                CType(Setup.Member(p, "rbBrief"), RadioButton).Checked = True
                p.rbByDocNo.Checked = True
                p.txtDocFrom.Value = 10
                p.txtDocTo.Value = 10
                Dim doc As LedgerPrint.LedgerDocument = Print(p)
                Assert.That(doc.Table.Select(Function(r) {r.Debit, r.Credit}), [Is].EquivalentTo(New Decimal()() {New Decimal() {300000D, 0D}, New Decimal() {0D, 500000D}}))
            Next
            Assert.That(errors, [Is].EqualTo(0))
        Finally
            t.Stop()
            AccToolsSettings.UseCombinedReports = False
            Setup.Execute("DELETE FROM AccDocumentGoods WHERE ItemID=@p0", 101)
        End Try
    End Sub

    <Test>
    Public Sub CombinedLedgerCarriesTheCompaniesSumsBeforeThePeriod()
        ' Account 1 before 1403/01/13: debit 250,000,000 in 1403 and 205,000,000 in 1402, no credit.
        AccToolsSettings.UseCombinedReports = True
        Try
            Dim p As LedgerPanel = Panel("1")
            CType(Setup.Member(p, "cbCurYear"), CheckBox).Checked = False
            For Each cb As CheckBox In CType(Setup.Member(p, "pnlList"), Control).Controls
                cb.Checked = True
            Next
            Dim doc As LedgerPrint.LedgerDocument = Print(p)
            Assert.That({doc.SumDebitValue, doc.SumCreditValue}, [Is].EqualTo({455000000D, 0D}))
            p.btnShow.PerformClick()
            Dim g As DataGridView = Main.MdiChildren.OfType(Of LedgerShow).Last.Controls.Find("dgvLedger", True)(0)
            Assert.That(g.Rows(0).Cells("colBalance").Value, [Is].EqualTo(455000000D))
        Finally
            AccToolsSettings.UseCombinedReports = False
        End Try
    End Sub

    <Test>
    Public Sub LongLedgerCarriesEachPagesSumsToTheNext()
        Dim t As New dsReports.AccDocumentGoodsDataTable
        For i As Integer = 1 To 150
            t.Rows.Add(i, i, i, #4/1/2024#, 1, False, i, 1, 0, 0, 0, 0D, 10D, "سند " & i)
        Next
        Call New LedgerPrint().ShowReport("دفتر كل", t, "", "", "", "", New PrinterOptions, 1000D, 200D, Main, False, False, False, "")
        Dim doc As LedgerPrint.LedgerDocument = Main.MdiChildren.OfType(Of PrintPreviewDialog).Single.Document
        Dim pages As New PageSums
        doc.PrintController = pages
        doc.Print()
        Dim perPage As Integer = (pages.Carried(0)(0) - 200) / 10
        Assert.Greater(pages.Carried.Count, 1)
        Assert.AreEqual(Math.Ceiling(150 / perPage), pages.Carried.Count)
        For k As Integer = 0 To pages.Carried.Count - 1
            Assert.AreEqual({200 + 10 * Math.Min((k + 1) * perPage, 150), 1000D}, pages.Carried(k))
        Next
    End Sub

    <Test>
    Public Sub WrappedDescriptionIsWholeInThePreview()
        ' With the due date column, this sell factor's description wraps its last word onto a second line.
        Dim t As New dsReports.AccDocumentGoodsDataTable
        t.Rows.Add(10, 10, 10, #11/21/2024#, 1, False, 101, 2, 201, 1003, 10003, 0D, 5000000D, "فروش نسیه ذرت به بازرگانی احمدی")
        Call New LedgerPrint().ShowReport("دفتر معین", t, "", "", "", "", New PrinterOptions, 0D, 0D, Main, False, True, False, "")
        Dim pages As New PreviewPrintController
        Dim doc As LedgerPrint.LedgerDocument = Main.MdiChildren.OfType(Of PrintPreviewDialog).Single.Document
        doc.PrintController = pages
        doc.Print()
        ' The row's frame lies between the second and third lines across the page; a cut text shows
        ' against the row's bottom line, a whole one leaves it as clear as its top line.
        Dim page As Drawing.Bitmap = pages.GetPreviewPageInfo(0).Image
        Dim ink = Function(y As Integer) Enumerable.Range(0, page.Width).Where(Function(x) page.GetPixel(x, y).A > 128 AndAlso page.GetPixel(x, y).R < 128).ToArray
        Dim lines = Enumerable.Range(0, page.Height).Where(Function(y) ink(y).Length > page.Width / 2).ToArray
        CollectionAssert.AreEqual(ink(lines(1) + 1), ink(lines(2) - 1))
    End Sub
End Class
