Imports System.Drawing.Printing
Imports AccWinData
Imports FenletorTools

''' <summary>
''' Prints a ledger: lays the rows that LedgerPanel hands over out on pages and shows them in a print
''' preview inside the main window, or sends them to the default printer.
''' </summary>
Public Class LedgerPrint

    ''' <summary>
    ''' Builds a LedgerDocument from the rows and sums it is given, and options decides between
    ''' printing at once and a preview. The sums passed in are the totals carried into the first
    ''' page.
    ''' </summary>
    Public Sub ShowReport(BookTitle As String, table As AccWinData.dsReports.AccDocumentGoodsDataTable, FromDate As String, ToDate As String, AccountTitle As String, AccountCode As String, options As FenletorTools.PrinterOptions, SumCreditValue As Decimal, SumDebitValue As Decimal, MdiParent As Form, UnCombined As Boolean, ShowEndDate As Boolean, ByEndDate As Boolean, Note As String)
        Dim doc As New LedgerDocument(BookTitle, table, FromDate, ToDate, AccountTitle, AccountCode, options, SumCreditValue, SumDebitValue, ShowEndDate, Note)
        If options.rbPrintOn.IsChecked Then
            ' StandardPrintController prints without the status dialog that PrintDocument's
            ' default controller shows.
            doc.PrintController = New StandardPrintController
            doc.Print()
        Else
            ' The preview opens as a maximized MDI child of MdiParent, titled with the book. It
            ' renders through a preview controller, so OnPrintPage takes its direct drawing path.
            Dim frmPreview As New PrintPreviewDialog
            frmPreview.Document = doc
            frmPreview.Text = BookTitle
            frmPreview.MdiParent = MdiParent
            frmPreview.WindowState = FormWindowState.Maximized
            frmPreview.Show()
        End If
    End Sub

    ''' <summary>
    ''' The pages of one ledger, in the table's DefaultView order. Each page carries in the sums of
    ''' the pages before it (the first page those handed to ShowReport) and carries its own on.
    ''' </summary>
    Public Class LedgerDocument
        Inherits PrintDocument

        ''' <summary>
        ''' Rows are read through Table.DefaultView, so that view's sort and filter decide which
        ''' rows print and in what order.
        ''' </summary>
        Public ReadOnly Property Table As dsReports.AccDocumentGoodsDataTable
        ''' <summary>
        ''' Opening sums from before the range. OnBeginPrint copies them into the carried sums, and
        ''' when either is nonzero, page one opens with a carry-in row.
        ''' </summary>
        Public ReadOnly Property SumDebitValue As Decimal
        Public ReadOnly Property SumCreditValue As Decimal
        ''' <summary>The sums carried on to the next page once a page is laid out.</summary>
        Public ReadOnly Property CarriedDebit As Decimal
        ''' <summary>
        ''' Reset in OnBeginPrint and increased by every row that DrawPage lays out. Balance reads
        ''' both.
        ''' </summary>
        Public ReadOnly Property CarriedCredit As Decimal

        Private BookTitle, FromDate, ToDate, AccountTitle, AccountCode, Note As String
        ''' <summary>
        ''' MultiLine lets a description wrap and make its row taller, UseAlternate shades every
        ''' other row, and ShowEndDate adds the due-date column.
        ''' </summary>
        Private MultiLine, UseAlternate, ShowEndDate As Boolean
        ''' <summary>
        ''' RowIndex is the next view row to lay out and PageNumber the page last drawn. Both
        ''' persist between OnPrintPage calls and are reset in OnBeginPrint.
        ''' </summary>
        Private RowIndex, PageNumber As Integer
        Private ReadOnly TitleFont As New Font("B Titr", 14, FontStyle.Bold)
        Private ReadOnly HeadFont As New Font("B Nazanin", 9, FontStyle.Bold)
        Private ReadOnly RowFont As New Font("B Nazanin", 9)

        Public Sub New(BookTitle As String, table As dsReports.AccDocumentGoodsDataTable, FromDate As String, ToDate As String, AccountTitle As String, AccountCode As String, options As PrinterOptions, SumCreditValue As Decimal, SumDebitValue As Decimal, ShowEndDate As Boolean, Note As String)
            Me.BookTitle = BookTitle : Me.FromDate = FromDate : Me.ToDate = ToDate
            Me.AccountTitle = AccountTitle : Me.AccountCode = AccountCode : Me.Note = Note
            Me.Table = table
            Me.SumCreditValue = SumCreditValue : Me.SumDebitValue = SumDebitValue
            Me.ShowEndDate = ShowEndDate
            MultiLine = options.MultiLine
            UseAlternate = options.UseAlternate
            DocumentName = BookTitle & " " & AccountCode
            ' Margins are in hundredths of an inch, so 40 leaves 0.4 inch on each side. DrawPage
            ' lays out within the MarginBounds that remain.
            DefaultPageSettings.Margins = New Margins(40, 40, 40, 40)
            ' Only the Landscape paper type turns the page. A5 and any other type print in
            ' portrait.
            DefaultPageSettings.Landscape = options.Paper = PrinterOptions.PaperType.Landscape
            If options.Paper = PrinterOptions.PaperType.A5 Then
                ' Sizes are in hundredths of an inch: 583 by 827 is A5 and 827 by 1169 is A4.
                ' Every type but A5, Landscape included, uses A4.
                DefaultPageSettings.PaperSize = New PaperSize("A5", 583, 827)
            Else
                DefaultPageSettings.PaperSize = New PaperSize("A4", 827, 1169)
            End If
        End Sub

        Protected Overrides Sub OnBeginPrint(e As PrintEventArgs)
            MyBase.OnBeginPrint(e)
            ' Each print or preview pass starts again at row 0 with the opening sums, so rendering
            ' the same document twice gives the same pages.
            RowIndex = 0
            PageNumber = 0
            _CarriedDebit = SumDebitValue
            _CarriedCredit = SumCreditValue
        End Sub

        Protected Overrides Sub OnPrintPage(e As PrintPageEventArgs)
            MyBase.OnPrintPage(e)
            ' A preview draws straight onto its page graphics. Only a real printer takes the
            ' bitmap path below.
            If PrintController.IsPreview Then
                DrawPage(e.Graphics, e)
                Exit Sub
            End If
            ' Mono's printer sizes and places text unlike its preview, so it gets the page as the preview
            ' draws it, at 300 dots an inch.
            Using page As New Bitmap(e.PageBounds.Width * 3, e.PageBounds.Height * 3)
                ' At 100 dpi one unscaled pixel is a hundredth of an inch, the same unit as the
                ' printer page, so fonts sized in points come out at their preview size.
                page.SetResolution(100, 100)
                Using g As Graphics = Graphics.FromImage(page)
                    ' A new bitmap starts transparent, so it is cleared to white before drawing.
                    g.Clear(Color.White)
                    g.ScaleTransform(3, 3)
                    DrawPage(g, e)
                End Using
                e.Graphics.DrawImage(page, e.PageBounds)
            End Using
        End Sub

        Private Sub DrawPage(g As Graphics, e As PrintPageEventArgs)
            Dim area As RectangleF = e.MarginBounds
            ' Six units of padding are added to the font height. This height is used for header
            ' and sum rows and as the least height of a ledger row.
            Dim lineHeight As Single = RowFont.GetHeight(g) + 6
            PageNumber += 1

            ' Columns from the right: document number, date, (due date,) description, debit, credit,
            ' side and balance; the description takes what the others leave.
            Dim widths As New List(Of Single)(New Single() {0.09, 0.1, 0, 0.13, 0.13, 0.07, 0.13})
            Dim heads As New List(Of String)(New String() {"شماره سند", "تاریخ", "شرح", "بدهكار", "بستانكار", "تشخیص", "مانده"})
            ' Inserting at index 2 in both lists keeps widths and headings paired, and puts the
            ' due date just before the description.
            If ShowEndDate Then widths.Insert(2, 0.1) : heads.Insert(2, "سررسید")
            Dim descColumn As Integer = heads.IndexOf("شرح")
            widths(descColumn) = 1 - widths.Sum
            ' x has one more entry than there are columns: x(i) is column i's right edge and
            ' x(i+1) its left edge, stepping leftward from the right margin for right-to-left
            ' layout.
            Dim x(widths.Count) As Single
            x(0) = area.Right
            For i As Integer = 0 To widths.Count - 1
                ' Example: on portrait A4 the margin width is 827 - 80 = 747, so the 0.09 number
                ' column is about 67 units wide.
                widths(i) *= area.Width
                x(i + 1) = x(i) - widths(i)
            Next

            ' Header: the book, the account, the range and the page number.
            Dim y As Single = area.Top
            Dim titleHeight As Single = TitleFont.GetHeight(g) + 6
            Cell(g, BookTitle, TitleFont, area.Right, area.Width, y, titleHeight, StringAlignment.Center, False)
            y += titleHeight
            Cell(g, AccountTitle, HeadFont, area.Right, area.Width / 2, y, lineHeight, StringAlignment.Near, False)
            Cell(g, AccountCode, HeadFont, area.Right - area.Width / 2, area.Width / 4, y, lineHeight, StringAlignment.Near, False)
            Cell(g, "صفحه: " & PageNumber, HeadFont, area.Left + area.Width / 4, area.Width / 4, y, lineHeight, StringAlignment.Far, False)
            y += lineHeight
            Cell(g, FromDate, HeadFont, area.Right, area.Width / 2, y, lineHeight, StringAlignment.Near, False)
            Cell(g, ToDate, HeadFont, area.Right - area.Width / 2, area.Width / 2, y, lineHeight, StringAlignment.Near, False)
            y += lineHeight
            If Note <> "" Then
                Cell(g, Note, RowFont, area.Right, area.Width, y, lineHeight, StringAlignment.Near, False)
                y += lineHeight
            End If
            g.FillRectangle(Brushes.Gainsboro, area.Left, y, area.Width, lineHeight)
            For i As Integer = 0 To heads.Count - 1
                Cell(g, heads(i), HeadFont, x(i), widths(i), y, lineHeight, StringAlignment.Center, True)
            Next
            y += lineHeight

            ' The carry-in row shows the opening sums on page one, and only when they are nonzero.
            ' From page two on, it always shows the totals carried from the pages before.
            If PageNumber > 1 OrElse SumDebitValue <> 0 OrElse SumCreditValue <> 0 Then
                SumRow(g, If(PageNumber > 1, "نقل از صفحه قبل", "نقل از قبل"), CarriedDebit, CarriedCredit, True, x, widths, descColumn, y, lineHeight)
                y += lineHeight
            End If

            ' Rows while they fit above the two sum rows at the foot; a page takes at least one.
            Dim bottom As Single = area.Bottom - 2 * lineHeight
            Dim pageDebit, pageCredit As Decimal
            Dim fmt As StringFormat = TextFormat(StringAlignment.Near)
            ' MultiLine replaces the flags and so drops NoWrap, letting the description wrap.
            ' Otherwise it stays on one line, cut with an ellipsis.
            If MultiLine Then fmt.FormatFlags = StringFormatFlags.DirectionRightToLeft Else fmt.Trimming = StringTrimming.EllipsisCharacter
            Dim firstRow As Integer = RowIndex
            While RowIndex < Table.DefaultView.Count
                Dim row As dsReports.AccDocumentGoodsRow = Table.DefaultView(RowIndex).Row
                Dim description As String = row("Description").ToString
                Dim rowHeight As Single = lineHeight
                ' The wrapped description is measured in its column less 4 units, plus 6 for
                ' padding, and the row is never shorter than one line.
                If MultiLine Then rowHeight = Math.Max(lineHeight, g.MeasureString(description, RowFont, New SizeF(widths(descColumn) - 4, area.Height), fmt).Height + 6)
                ' A row that would cross the foot starts the next page, except the page's first
                ' row, which is always drawn, so each page takes at least one row.
                If y + rowHeight > bottom AndAlso RowIndex > firstRow Then Exit While
                ' The stripe follows the row's index in the whole view, so shading alternates
                ' without restarting on each page.
                If UseAlternate AndAlso RowIndex Mod 2 = 1 Then g.FillRectangle(Brushes.WhiteSmoke, area.Left, y, area.Width, rowHeight)
                ' Sums grow only after the row is known to fit, so a row pushed to the next page
                ' is counted there and not twice.
                _CarriedDebit += row.Debit
                _CarriedCredit += row.Credit
                pageDebit += row.Debit
                pageCredit += row.Credit
                Dim cells As New List(Of String)(New String() {row("Number").ToString, row("DocDatePer").ToString, description, Amount(row.Debit), Amount(row.Credit)})
                If ShowEndDate Then cells.Insert(2, row("EndDatePer").ToString)
                ' Balance is read after this row is added, so it is a running balance: opening
                ' debit 1,000 and a row with credit 300 give the debtor side and 700.
                cells.AddRange(Balance())
                For i As Integer = 0 To cells.Count - 1
                    If i = descColumn Then
                        ' The description gets its own format and a box inset by 2 units at each
                        ' side and 3 at the top, inside the framed cell.
                        g.DrawString(cells(i), RowFont, Brushes.Black, New RectangleF(x(i + 1) + 2, y + 3, widths(i) - 4, rowHeight - 3), fmt)
                        g.DrawRectangle(Pens.Black, x(i + 1), y, widths(i), rowHeight)
                    Else
                        Cell(g, cells(i), RowFont, x(i), widths(i), y, rowHeight, StringAlignment.Center, True)
                    End If
                Next
                y += rowHeight
                RowIndex += 1
            End While

            ' While rows remain, the controller calls OnPrintPage again, and the next page resumes
            ' at RowIndex.
            e.HasMorePages = RowIndex < Table.DefaultView.Count
            SumRow(g, "جمع این صفحه", pageDebit, pageCredit, False, x, widths, descColumn, y, lineHeight)
            ' The foot rows sit just below the last row, not at the page bottom. The carry-out row
            ' is captioned as carried to the next page, or as the grand total on the last page.
            SumRow(g, If(e.HasMorePages, "نقل به صفحه بعد", "جمع كل"), CarriedDebit, CarriedCredit, True, x, widths, descColumn, y + lineHeight, lineHeight)
        End Sub

        ''' <summary>A row of sums: its caption across the columns up to the description, then debit, credit and, when asked, the balance.</summary>
        Private Sub SumRow(g As Graphics, caption As String, debit As Decimal, credit As Decimal, withBalance As Boolean, x As Single(), widths As List(Of Single), descColumn As Integer, y As Single, height As Single)
            Dim cells As New List(Of String)({Amount(debit), Amount(credit)})
            If withBalance Then cells.AddRange(Balance()) Else cells.AddRange({"", ""})
            ' The caption spans from the right margin to the description's left edge, covering the
            ' number, date, due date and description columns. The amounts then fill the columns
            ' after it in order.
            Cell(g, caption, HeadFont, x(0), x(0) - x(descColumn + 1), y, height, StringAlignment.Center, True)
            For i As Integer = 0 To cells.Count - 1
                Cell(g, cells(i), HeadFont, x(descColumn + 1 + i), widths(descColumn + 1 + i), y, height, StringAlignment.Center, True)
            Next
        End Sub

        ''' <summary>The side (debtor, creditor or none) and amount of the balance carried so far.</summary>
        Private Function Balance() As String()
            ' Debit minus credit: positive shows the debtor side, negative the creditor side and
            ' zero a dash. The amount is always unsigned.
            Dim value As Decimal = CarriedDebit - CarriedCredit
            Return {If(value > 0, "بد", If(value < 0, "بس", "-")), Amount(Math.Abs(value))}
        End Function

        Private Shared Function Amount(value As Decimal) As String
            ' Thousands separators and up to four decimals, with trailing zeros dropped: under an
            ' English culture 1234.5 gives 1,234.5 and 0 gives 0.
            Return value.ToString("#,##0.####")
        End Function

        Private Shared Function TextFormat(alignment As StringAlignment) As StringFormat
            ' Every cell is right to left, on one line and centred vertically, and only the
            ' horizontal alignment changes.
            Dim fmt As New StringFormat(StringFormatFlags.DirectionRightToLeft Or StringFormatFlags.NoWrap)
            fmt.Alignment = alignment
            fmt.LineAlignment = StringAlignment.Center
            Return fmt
        End Function

        ''' <summary>Writes text right to left in the box that ends at <paramref name="right"/>, framed when asked.</summary>
        Private Shared Sub Cell(g As Graphics, text As String, font As Font, right As Single, width As Single, y As Single, height As Single, alignment As StringAlignment, framed As Boolean)
            ' The box reaches leftward from right, matching the column edges kept in x.
            Dim box As New RectangleF(right - width, y, width, height)
            g.DrawString(text, font, Brushes.Black, box, TextFormat(alignment))
            If framed Then g.DrawRectangle(Pens.Black, box.X, box.Y, box.Width, box.Height)
        End Sub
    End Class
End Class
