' Prints the ledger and journal books from this panel and manages the panel's account and mode
' controls. The print handler first shows the printer options dialog. Then, for as long as
' ComputeLedgerFilter asks for another pass, it builds the filters, loads the item rows and the
' sums before the period, and rewrites row descriptions. It sorts the rows, can compute and filter
' each row's end date, and passes the table to LedgerPrint.ShowReport. The remaining handlers keep
' the account pickers' levels, enabled states, AccForm and menu shortcuts consistent with the
' chosen book type and mode.
Imports AccWin.AccTools
Imports AccWin.AccTools.Common
Imports FenletorLib
Imports FenletorTools
Imports AccWinData

Partial Public Class LedgerPanel
    Inherits BaseForm


    ''' <summary>
    ''' Builds and shows one or more ledger reports. Nothing is queried if validation fails or the
    ''' options dialog is cancelled. Each pass of the loop shows the report only when it has rows or
    ''' no range end account is chosen, so with a range, accounts without lines are skipped.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        If Not ValidateOk() Then Exit Sub
        Dim frmPrinterOptions As New PrinterOptions
        With frmPrinterOptions
            ' Alternate shading and multi-line rows can be chosen, while the print region and sort
            ' groups stay locked for ledgers.
            .cbUseAlternate.Enabled = True
            .cbMultiLine.Enabled = True
            .gbPrintRegion.Enabled = False
            .gbSortOn.Enabled = False
            ' A setting of 1, 2 or 3 picks the paper. Any other value leaves the dialog's own
            ' default.
            Select Case AccToolsSettings.ReportPaperOrient
                Case 1
                    .Paper = PrinterOptions.PaperType.Portrait
                Case 2
                    .Paper = PrinterOptions.PaperType.Landscape
                Case 3
                    .Paper = PrinterOptions.PaperType.A5
            End Select
            ' With a range end account, only direct printing is left available.
            If acAccountTo.SelectedRow IsNot Nothing Then
                .rbPreview.Enabled = False
                .rbPrintOn.IsChecked = True
            End If
            ' The journal uses its own fixed-rows setting, while every other book type shares
            ' LedgerRowsFixed.
            Dim FixRowsPerPage As Boolean = False
            If Type = AccTypes.BookType.JounalLedger Then
                FixRowsPerPage = SharedData.AppConfig.Global.LedgerDailyRowsFixed
            Else
                FixRowsPerPage = SharedData.AppConfig.Global.LedgerRowsFixed
            End If
            ' Fixed rows force single-line rows. Fewer than 20 daily rows also overrides the paper
            ' chosen above with landscape, whatever the book type.
            If FixRowsPerPage Then
                .MultiLine = False
                If SharedData.AppConfig.Global.LedgerDailyRows < 20 Then
                    .Paper = PrinterOptions.PaperType.Landscape
                End If
            End If
            ' Only a note is set here. UseAlternate itself is not changed by this method.
            If SharedData.AppConfig.Global.BookShowRowInPage AndAlso .UseAlternate Then .Note = "توجه: انتخاب همزمان «استفاده از زمینه متفاوت برای سطرهای زوج و فرد» و «نمایش ردیف در صفحه» مشکلاتی دارد. لذا گزینه مذکور از انتخاب خارج شده است."
        End With

        If frmPrinterOptions.ShowDialog() <> DialogResult.OK Then Exit Sub

        ' One LedgerPrint instance serves every pass of the loop below.
        Dim LedgerPrint As New LedgerPrint
        Dim BookTitle As String = String.Empty
        Dim FromDate As String = String.Empty
        Dim ToDate As String = String.Empty
        Dim AccountTitle As String = String.Empty
        Dim AccountCode As String = String.Empty

        ' These three filters are filled by reference from ComputeLedgerFilter on each pass.
        ' fullFilter selects the period's rows and beforeFilter selects the rows counted into the
        ' opening sums.
        Dim fullFilter As String = ""
        Dim noDateFilter As String = ""
        Dim beforeFilter As String = ""

        ' Book types outside these five leave the title empty.
        Select Case Type
            Case AccTypes.BookType.RootLedger
                BookTitle = "دفتــــــــر كـــــــــل"
            Case AccTypes.BookType.CommonLedger
                BookTitle = "دفتــــــــر مـعـیـــــن"
            Case AccTypes.BookType.DetailedLedger
                BookTitle = "دفتــــــــر تفصیــــلی"
            Case AccTypes.BookType.DoubleDetailedLedger
                BookTitle = "دفتــر تفصیلی در تفصیلی"
            Case AccTypes.BookType.JounalLedger
                BookTitle = "دفتــــــــر روزنــامه"
        End Select

        ' These values only hold until the loop starts, because each pass overwrites both strings
        ' from UseRow.
        If AccForm.Count > 1 Then
            AccountTitle = "چند حساب"
            AccountCode = ""
        Else
            If acAccount.SelectedRow Is Nothing Then
                AccountTitle = ""
                AccountCode = ""
            Else
                AccountTitle = "نـام حساب:" & acAccount.SelectedRow("Title")
                AccountCode = "كـد حساب:" & acAccount.SelectedRow("Code")
            End If
        End If


        ' Date and all modes label the range with dates, formatted by the company calendar
        ' settings with "/" separators. Other modes label it with document numbers.
        If rbByDate.Checked OrElse rbByAll.Checked Then
            FromDate = "از تاریخ: " & txtDateFrom.DateValue.Value(SharedData.AppConfig.Company.TarikhShamsi, False, Not SharedData.AppConfig.Company.TarikhBaGharn, "/")
            ToDate = "تا تاریخ: " & txtDateTo.DateValue.Value(SharedData.AppConfig.Company.TarikhShamsi, False, Not SharedData.AppConfig.Company.TarikhBaGharn, "/")
        Else
            FromDate = "از سند:" & txtDocFrom.Value
            ToDate = "تا سند:" & txtDocTo.Value
        End If
        Dim repeatPrint As Boolean = False
        Do
            ' Returns whether another pass must follow and prepares UseRow, which is read right
            ' after for the account labels.
            repeatPrint = ComputeLedgerFilter(fullFilter, beforeFilter, noDateFilter)
            If UseRow Is Nothing Then
                AccountTitle = ""
                AccountCode = ""
            Else
                AccountTitle = "نـام حساب:" & UseRow("Title")
                AccountCode = "كـد حساب:" & UseRow("Code")
            End If

            ' Receives the two tagged sum rows from the query further down. It stays empty under
            ' combined reports.
            Dim dtCounter As New DataTable
            daDocumentGoods.SelectCommand.Connection = SharedData.MainConnection
            ' Saved so the Finally block can restore it. Detailed mode appends " Where …" to this
            ' text, so without the restore a second pass would carry two Where clauses.
            Dim oldText As String = daDocumentGoods.SelectCommand.CommandText
            Dim aTable = New dsReports.AccDocumentGoodsDataTable
            ' The sums stay zero unless combined reports, the previous-page option or end-date
            ' filtering add to them.
            Dim SumCreditValue As Decimal = 0
            Dim SumDebitValue As Decimal = 0
            Try
                ' With combined reports the checked companies' lines and their sums before the
                ' period replace this query and the processing below.
                If AccToolsSettings.UseCombinedReports Then
                    aTable = LoadLedgerData(SumDebitValue, SumCreditValue)
                    ' Exit Try still runs the Finally block, so the command text is restored even
                    ' on this path.
                    Exit Try
                End If
                ' Detailed mode keeps the adapter's own select and only adds the filter. The brief
                ' modes replace the whole statement.
                If rbDetailed.Checked Then
                    daDocumentGoods.SelectCommand.CommandText &= " Where " & fullFilter
                ElseIf rbBrief.Checked Then
                    ' Brief mode groups rows per document on the result of dbo.IsZero(Credit) and
                    ' the account columns. With cbFullAccount all four account levels are kept.
                    ' Otherwise only TotalID is grouped and the lower levels are returned as 0, so
                    ' lines merge at the TotalID level.
                    If cbFullAccount.Checked Then
                        daDocumentGoods.SelectCommand.CommandText = "SELECT ID, Number, UserNumber, DocDate, Flags, 0 as ItemID, TotalID, ControlID, DetailID1, DetailID2,IsPermanent, " & _
                          "Sum(Credit) as Credit, Sum(Debit) as Debit, 'به شــرح سنـد' as Description, dbo.FARSI_DATE2(DocDate) as DocDatePer, 0 as Selected FROM AccDocumentGoodsPhase2 WITH(NOLOCK) Where " & fullFilter & " GROUP BY dbo.IsZero(Credit), ID, Number, UserNumber, DocDate, TotalID, ControlID, DetailID1, DetailID2, Flags, IsPermanent order by number, Debit desc"
                    Else
                        daDocumentGoods.SelectCommand.CommandText = "SELECT ID, Number, UserNumber, DocDate, Flags, 0 as ItemID, TotalID, 0 as ControlID, 0 as DetailID1, 0 as DetailID2,IsPermanent, " & _
                          "Sum(Credit) as Credit, Sum(Debit) as Debit, 'به شــرح سنـد' as Description, dbo.FARSI_DATE2(DocDate) as DocDatePer, 0 as Selected FROM AccDocumentGoodsPhase2 WITH(NOLOCK) Where " & fullFilter & " GROUP BY dbo.IsZero(Credit), ID, Number, UserNumber, DocDate, TotalID, Flags, IsPermanent order by number, Debit desc"

                    End If
                ElseIf rbBriefByDate.Checked Then
                    ' Brief-by-date first runs this procedure with the day count and start date,
                    ' and only then runs the select that groups on TempNumber and TempDate. The
                    ' order matters.
                    daDocumentGoods.SelectCommand.Parameters.Clear()
                    daDocumentGoods.SelectCommand.CommandText = "CreateBreifByDateNumbers"
                    daDocumentGoods.SelectCommand.CommandType = CommandType.StoredProcedure

                    daDocumentGoods.SelectCommand.Parameters.Add("@DAYS", SqlDbType.Int)
                    daDocumentGoods.SelectCommand.Parameters("@DAYS").Value = txtBriefByDateDays.Value
                    daDocumentGoods.SelectCommand.Parameters.Add("@StartDate", SqlDbType.DateTime)
                    daDocumentGoods.SelectCommand.Parameters("@StartDate").Value = txtDateFrom.DateValue.GeorgianValue

                    ' The connection is closed afterwards even if it was already open before this
                    ' point.
                    If daDocumentGoods.SelectCommand.Connection.State = ConnectionState.Closed Then
                        daDocumentGoods.SelectCommand.Connection.Open()
                    End If
                    Try
                        daDocumentGoods.SelectCommand.ExecuteNonQuery()
                    Finally
                        daDocumentGoods.SelectCommand.Connection.Close()
                    End Try

                    ' Set back before the select below, because Fill would otherwise call the text
                    ' as a procedure.
                    daDocumentGoods.SelectCommand.CommandType = CommandType.Text

                    ' Each group's number is its smallest UserNumber, and ID is 0, so these rows
                    ' do not point to a single document.
                    daDocumentGoods.SelectCommand.CommandText = "SELECT 0 as ID, Min(UserNumber) as Number, 0 as UserNumber, TempDate as Docdate, Flags, 0 as ItemID, TotalID, 0 as ControlID, 0 as DetailID1, 0 as DetailID2,IsPermanent, " & _
                      "Sum(Credit) as Credit, Sum(Debit) as Debit, 'به شــرح سنـد' as Description, dbo.FARSI_DATE2(TempDate) as DocDatePer, 0 as Selected FROM AccDocumentGoodsPhase2 WITH(NOLOCK) Where " & fullFilter & " GROUP BY dbo.IsZero(Credit), TempNumber, TempDate, TotalID, Flags, IsPermanent order by number"
                End If


                ' Suspends notifications and constraint checks while the rows are loaded, and
                ' re-checks them at EndLoadData.
                aTable.BeginLoadData()
                daDocumentGoods.Fill(aTable)
                aTable.EndLoadData()

                ' Returns two rows tagged 3 for credit and 4 for debit. Their differing tags keep
                ' UNION from merging them. SUM over no rows yields NULL, which the reading loop
                ' further down turns into 0.
                daDocumentGoods.SelectCommand.CommandText = "SELECT SUM(Credit) AS ValueSum, COUNT(*) AS ValueCount, 3 FROM dbo.AccDocumentGoods WITH(NOLOCK) WHERE (Credit > 0) AND " & beforeFilter & _
                  " UNION SELECT SUM(Debit) AS ValueSum, COUNT(*) AS ValueCount, 4 FROM dbo.AccDocumentGoods WITH(NOLOCK) WHERE (Debit > 0) AND " & beforeFilter

                daDocumentGoods.Fill(dtCounter)

                ' Brief rows get a generated description. In detailed mode only journal
                ' descriptions are rewritten.
                If Not rbDetailed.Checked Then
                    Dim ItemShowDesc As String
                    ' acAccount is disabled for the journal and after several accounts are chosen,
                    ' and that case gets the alternative fixed text.
                    If acAccount.Enabled Then
                        ItemShowDesc = "به شرح مندرج در دفتر روزنامه"
                    Else
                        ItemShowDesc = "به شــرح سنـد"
                    End If
                    ' Walks backwards from the original count so rows appended at the end are
                    ' never visited. For example, with 3 rows the indexes run 2, 1, 0, and a row
                    ' appended at index 3 keeps the description it was created with.
                    Dim rCount As Integer = aTable.Count
                    While rCount > 0
                        rCount -= 1
                        Dim oRow As dsReports.AccDocumentGoodsRow = aTable(rCount)
                        Dim Account As dsAccounts.AccListRow
                        Dim sDesc As String = ""
                        Account = SharedData.FindAccListRow(oRow.TotalID, oRow.ControlID, oRow.DetailID1, oRow.DetailID2, False, True)
                        ' With no account found, sDesc stays empty apart from any fixed text added
                        ' below.
                        If Account IsNot Nothing Then sDesc = Language.StandardText("(" & Account.Code.Trim & ") ", False, SharedData.AppConfig.Global.ChangeDigitShapes) & Account.Title
                        If Type = AccTypes.BookType.JounalLedger Then
                            If SharedData.AppConfig.Global.ShowConstDescInJournal Then
                                sDesc &= " - " & ItemShowDesc
                            End If
                        Else
                            If SharedData.AppConfig.Global.ShowConstDescInLedgers Then
                                sDesc &= " - " & ItemShowDesc
                            End If
                        End If
                        ' A grouped row with both sides is split. An appended copy carries the
                        ' credit with zero debit, and the original keeps only the debit. For
                        ' example, credit 500 and debit 300 become a debit-only row of 300 plus a
                        ' new credit-only row of 500.
                        If oRow.Credit <> 0 AndAlso oRow.Debit <> 0 Then
                            Dim newRow As dsReports.AccDocumentGoodsRow
                            newRow = aTable.AddAccDocumentGoodsRow(oRow.ID, oRow.Number, oRow.UserNumber, oRow.DocDate, oRow.Flags, oRow.IsPermanent, oRow.ItemID, oRow.TotalID, 0, 0, 0, oRow.Credit, 0, sDesc, oRow.DocDate, oRow.DocDatePer, oRow.DocDatePer, If(Account IsNot Nothing, Account.Code, ""), "", "", "", "", 0, 0, False, 0, 0, 0, False, "", 0, 0, 0, 0, "", 0, Now.Date, "", "", "", 0, "-1")
                            newRow.SetForeColorNull()
                            newRow.SetBackColorNull()
                            oRow.Credit = 0
                        End If

                        oRow.Description = sDesc
                    End While
                Else
                    ' Detailed journal rows get an "(code) title" prefix, with CodeSeparator shown
                    ' as "-". With ShowDocDescInJournal the item's own description follows after "
                    ' - ". Rows with no TotalID or no account found keep their description.
                    If Type = AccTypes.BookType.JounalLedger Then
                        For Each row As dsReports.AccDocumentGoodsRow In aTable
                            If row.TotalID <= 0 Then Continue For
                            Dim Account As dsAccounts.AccListRow = SharedData.FindAccListRow(row.TotalID, row.ControlID, row.DetailID1, row.DetailID2, True, False)
                            If Account Is Nothing Then Continue For
                            If SharedData.AppConfig.Global.ShowDocDescInJournal Then
                                row.Description = "(" & Account.Code.Replace(CodeSeparator, "-") & ") " & Account.Title & " - " & row.Description
                            Else
                                row.Description = "(" & Account.Code.Replace(CodeSeparator, "-") & ") " & Account.Title
                            End If
                        Next
                    End If
                End If
            Finally
                ' CommandType is set back too, for a brief-by-date pass whose procedure failed. Its
                ' cleared Parameters stay cleared.
                daDocumentGoods.SelectCommand.CommandText = oldText
                daDocumentGoods.SelectCommand.CommandType = CommandType.Text
            End Try
            If cbSumOfPreviusePage.Checked AndAlso Not AccToolsSettings.UseCombinedReports Then
                ' Reads exactly two rows, which the query above always returns. The rows are
                ' matched by their tag column, not by position. Combined reports took their sums
                ' above.
                For i As Integer = 0 To 1
                    Dim tag As Object = dtCounter.Rows(i)(2)
                    If tag = 3 Then
                        If dtCounter.Rows(i)(0) Is DBNull.Value Then
                            SumCreditValue = 0
                        Else
                            SumCreditValue = CDec(dtCounter.Rows(i)(0))
                        End If
                    ElseIf tag = 4 Then
                        If dtCounter.Rows(i)(0) Is DBNull.Value Then
                            SumDebitValue = 0
                        Else
                            SumDebitValue = CDec(dtCounter.Rows(i)(0))
                        End If
                    End If
                Next
            End If
            ' Or evaluates both sides here, but both are plain reads.
            If aTable.Count > 0 Or acAccountTo.SelectedRow Is Nothing Then
                If AccToolsSettings.StandardBooks Then
                    ' The journal sort below overrides this even when StandardBooks is off.
                    ' Uncombined mode puts the account codes in front of whichever sort was
                    ' chosen.
                    aTable.DefaultView.Sort = "[Number], [IsDebit] DESC, [TotalCode], [ShowOrder], [ItemID]"
                Else
                    aTable.DefaultView.Sort = "[Number], [ShowOrder], [ItemID]"
                End If

                If rbTypeUnCombined.Checked Then
                    aTable.DefaultView.Sort = "[TotalCode], [ControlCode], [DetailCode1], [DetailCode], " & aTable.DefaultView.Sort
                ElseIf Type = AccTypes.BookType.JounalLedger Then
                    aTable.DefaultView.Sort = "[Number], [IsDebit] DESC, [TotalCode], [ShowOrder], [ItemID]"
                Else

                End If
                Dim doc As New Document
                ' End-date mode gives every row an EndDate derived from its document date, then
                ' drops the rows outside the end-date range.
                If rbByEndDate.Checked Then

                    ' Loads every lookup used in the loop once, up front. These are sell factor
                    ' details, the shared AccSelAndBuyForm1 rows with constraints off, and
                    ' PayType=1 factors with their details.
                    Dim dsSellDate As New dsReports2
                    dsSellDate.ViwSellFactorDetail.Clear()
                    doc.FillTableByFilter(dsSellDate, "ViwSellFactorDetail", "SellType in (1,2) OR BuyType in (1,2)")

                    SharedData.dsoDoc.EnforceConstraints = False
                    SharedData.dsoDoc.AccSelAndBuyForm1.Clear()
                    doc.FillTableByFilter(SharedData.dsoDoc, "AccSelAndBuyForm1", "TimeType>=0")

                    Dim ds As New dsFactor
                    doc.FillTableByFilter(ds, "AccFactor", "PayType=1")
                    doc.FillTableByFilter(ds, "AccFactorDetail", "FactorID in (Select id From AccFactor where PayType=1)")

                    ' Reused on each row as the output of the cheque description parser.
                    Dim pd As New PersianDate
                    Using New SellFactor
                        For Each row As dsReports.AccDocumentGoodsRow In aTable
                            ' Lets the UI process its message queue during this possibly long
                            ' loop.
                            Windows.Forms.Application.DoEvents()
                            Dim myDate As Date = row.DocDate
                            If row.RowState <> DataRowState.Deleted Then
                                Dim RelatedObjectId As Long
                                ' Only rows with a RelationID look up a related object. The
                                ' AccSelAndBuyForm1 shift further down applies to every row that
                                ' is not deleted.
                                If row.RelationID > 0 Then
                                    Select Case doc.FindRelatedObject(row.ItemID, RelatedObjectId)
                                        Case Document.RelatedObjectType.ChequeIn, Document.RelatedObjectType.ChequeInCash, Document.RelatedObjectType.ChequeInReturn
                                            Dim chequeNumber As Long
                                            ' For cheques, a date parsed from the item description
                                            ' replaces the document date. If parsing fails, the
                                            ' document date stays.
                                            If FindChequeInfoFromItemDescription(row.Description, chequeNumber, pd) Then
                                                myDate = pd.GeorgianValue
                                            End If
                                        Case Document.RelatedObjectType.ChequeOut, Document.RelatedObjectType.ChequeOutCash, Document.RelatedObjectType.ChequeOutReturn
                                            Dim chequeNumber As Long
                                            If FindChequeInfoFromItemDescription(row.Description, chequeNumber, pd) Then
                                                myDate = pd.GeorgianValue
                                            End If
                                        Case Document.RelatedObjectType.SellFactor, Document.RelatedObjectType.SellFactorTrucks
                                            ' Sell factor detail rows are matched by document
                                            ' header ID and relation ID. A row can match as
                                            ' seller, as buyer or both, and every matching shift
                                            ' is added.
                                            Dim factorObjects As dsReports2.ViwSellFactorDetailRow() = dsSellDate.ViwSellFactorDetail.Select("TrucksDocHeaderID=" & row.ID & "" & _
                                                                                                                                        " AND TrucksDocItemRelationID=" & row.RelationID _
                                                                                                                                        )

                                            For Each sellRow In factorObjects
                                                ' On the seller side the shift uses BuyType and
                                                ' BuyTime. Types 2, 4, 6, 7 and 11 add days, 1 and
                                                ' 10 add months, and any other type adds nothing.
                                                ' For example, BuyType 6 with BuyTime 30 adds 30
                                                ' days, and BuyType 10 with BuyTime 2 adds two
                                                ' months.
                                                If row.TotalID = sellRow.SellerTotalID AndAlso row.ControlID = sellRow.SellerControlID AndAlso _
                                                row.DetailID1 = sellRow.SellerDetailID1 AndAlso _
                                                row.DetailID2 = sellRow.SellerDetailID2 Then
                                                    If Not (sellRow.BuyType <> 2 AndAlso sellRow.BuyType <> 6 AndAlso sellRow.BuyType <> 7 AndAlso sellRow.BuyType <> 4) OrElse _
                                                        sellRow.BuyType = 11 Then
                                                        'day
                                                        myDate = myDate.AddDays(sellRow.BuyTime)
                                                    ElseIf sellRow.BuyType = 1 OrElse sellRow.BuyType = 10 Then
                                                        'month
                                                        myDate = myDate.AddMonths(sellRow.BuyTime)
                                                    Else

                                                    End If
                                                End If
                                                ' On the buyer side the same rule is applied to
                                                ' SellType and SellTime.
                                                If row.TotalID = sellRow.BuyerTotalID AndAlso row.ControlID = sellRow.BuyerControlID AndAlso _
                                                row.DetailID1 = sellRow.BuyerDetailID1 AndAlso _
                                                row.DetailID2 = sellRow.BuyerDetailID2 Then
                                                    If Not (sellRow.SellType <> 2 AndAlso sellRow.SellType <> 6 AndAlso sellRow.SellType <> 7 AndAlso sellRow.SellType <> 4) OrElse _
                                                     sellRow.SellType = 11 Then
                                                        'day
                                                        myDate = myDate.AddDays(sellRow.SellTime)
                                                    ElseIf sellRow.SellType = 1 OrElse sellRow.SellType = 10 Then
                                                        'month
                                                        myDate = myDate.AddMonths(sellRow.SellTime)
                                                    Else

                                                    End If
                                                End If

                                            Next
                                        ' Warehouse items keep their date.
                                        Case Document.RelatedObjectType.Warehouse

                                        Case Document.RelatedObjectType.Factor, Document.RelatedObjectType.FactorBreif
                                            ' Only factors with PayType=1 were loaded, so other
                                            ' factors never shift the date. A match on the
                                            ' factor's person adds PayTime days.
                                            Dim factorObjects As dsFactor.AccFactorDetailRow() = ds.AccFactorDetail.Select("DocItemID=" & row.ItemID & "" & _
                                                                                                                                    " AND DocItemRelationID=" & row.RelationID _
                                                                                                                                    )

                                            For Each factorRow In factorObjects
                                                Dim factorDocRow As dsFactor.AccFactorRow = ds.AccFactor.FindByID(factorRow.FactorID)
                                                If row.TotalID = factorDocRow.PersonTotalID AndAlso row.ControlID = factorDocRow.PersonControlID AndAlso _
                                                row.DetailID1 = factorDocRow.PersonDetailID1 AndAlso _
                                                row.DetailID2 = factorDocRow.PersonDetailID2 Then
                                                    myDate = myDate.AddDays(factorDocRow.PayTime)
                                                End If

                                            Next
                                    End Select
                                End If


                                ' Only the first matching row is used. TimeType 1 adds months, 0
                                ' adds days, and any other value adds nothing. The shift is added
                                ' on top of any shift above.
                                Dim sellPrices As dsDoc.AccSelAndBuyForm1Row() = SharedData.dsoDoc.AccSelAndBuyForm1.Select("DocItemID=" & row.ItemID)

                                If sellPrices.Length > 0 Then
                                    With sellPrices(0)
                                        If .TimeType = 1 Then
                                            myDate = myDate.AddMonths(.Time)
                                        ElseIf .TimeType = 0 Then
                                            myDate = myDate.AddDays(.Time)
                                        End If
                                    End With
                                End If
                            End If
                            row.EndDate = myDate
                            ' The Persian or Gregorian text form follows the same company calendar
                            ' settings as the report's date labels.
                            row.EndDatePer = New PersianDate(myDate).Value(SharedData.AppConfig.Company.TarikhShamsi, False, Not SharedData.AppConfig.Company.TarikhBaGharn, "/")
                        Next
                    End Using
                    ' DataTable.Select compares EndDate against a yyyy/MM/dd date literal.
                    Dim fString As String = " EndDate < '" & txtEndDateFrom.DateValue.GeorgianValue.ToString("yyyy/MM/dd") & "'"
                    ' With previous-page sums, rows ending before the start are folded into the
                    ' opening sums and removed. Those sums already hold the tagged query's totals.
                    ' For example, a removed row with debit 200 raises SumDebitValue by 200.
                    If cbSumOfPreviusePage.Checked Then
                        Dim aData As dsReports.AccDocumentGoodsRow() = DirectCast(aTable.Select(fString), dsReports.AccDocumentGoodsRow())
                        For i As Integer = 0 To aData.Length - 1
                            SumDebitValue += aData(i).Debit
                            SumCreditValue += aData(i).Credit
                            aTable.RemoveAccDocumentGoodsRow(aData(i))
                        Next

                    End If
                    ' Both comparisons are strict, so rows ending exactly on either bound date
                    ' stay. Without the previous-page option, early rows are simply dropped here.
                    fString = " EndDate >  '" & txtEndDateTo.DateValue.GeorgianValue.ToString("yyyy/MM/dd") & "'" & " OR EndDate <  '" & txtEndDateFrom.DateValue.GeorgianValue.ToString("yyyy/MM/dd") & "'"

                    Dim aData2 As dsReports.AccDocumentGoodsRow() = DirectCast(aTable.Select(fString), dsReports.AccDocumentGoodsRow())

                    For i As Integer = 0 To aData2.Length - 1
                        aTable.RemoveAccDocumentGoodsRow(aData2(i))
                    Next

                End If

                LedgerPrint.ShowReport(BookTitle, aTable, FromDate, ToDate, AccountTitle, AccountCode, frmPrinterOptions, SumCreditValue, SumDebitValue, MdiParent, rbTypeUnCombined.Checked, cbShowEndDate.Checked, rbByEndDate.Checked, "")
            End If
        Loop While repeatPrint

        ' Runs once after the last pass.
        acAccount.SelectAll()

    End Sub

    ''' <summary>
    ''' FocusAccount is set when the account picker is usable. Otherwise, as for the journal, the
    ''' caret goes to the start date.
    ''' </summary>
    Private Sub Ledger_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        If acAccount.Enabled Then
            FocusAccount = True
        Else
            txtDateFrom.Focus()
            txtDateFrom.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Shared by the three mode buttons, so it usually runs twice per switch: once for the button
    ''' that is unchecked and once for the button that is checked. Every run clears AccForm.
    ''' </summary>
    Private Sub rbTypeCombined_CheckedChanged(sender As Object, e As EventArgs) Handles rbTypeUnCombined.CheckedChanged, rbTypeCombined.CheckedChanged, rbTypeNormal.CheckedChanged
        btnMoreAccount.Enabled = acAccountTo.SelectedRow Is Nothing
        acAccountTo.Enabled = rbTypeNormal.Checked
        AccForm.Clear()
        If rbTypeNormal.Checked Then
            ' Normal mode needs a plain level. A level above 10 clears both pickers and resets
            ' them to Level1–Level4 by book type. A level of exactly 10 is left alone in both
            ' modes.
            If acAccount.SelectionLevel > 10 Then
                acAccount.SetSelected(0, 0, 0, 0)
                acAccountTo.SetSelected(0, 0, 0, 0)
                Select Case _Type
                    Case AccTypes.BookType.RootLedger
                        acAccount.SelectionLevel = ListLevel.Level1
                        acAccountTo.SelectionLevel = ListLevel.Level1
                    Case AccTypes.BookType.CommonLedger
                        acAccount.SelectionLevel = ListLevel.Level2
                        acAccountTo.SelectionLevel = ListLevel.Level2
                    Case AccTypes.BookType.DetailedLedger
                        acAccount.SelectionLevel = ListLevel.Level3
                        acAccountTo.SelectionLevel = ListLevel.Level3
                    Case AccTypes.BookType.DoubleDetailedLedger
                        acAccount.SelectionLevel = ListLevel.Level4
                        acAccountTo.SelectionLevel = ListLevel.Level4
                End Select
            End If
            acAccount.Enabled = _Type <> AccTypes.BookType.JounalLedger
            acAccountTo.Enabled = _Type <> AccTypes.BookType.JounalLedger
        Else
            ' The combined modes need the detailed levels. Only when the level is below 10 are the
            ' pickers cleared, switched and re-enabled. AccForm was just cleared, so its count
            ' check passes.
            Select Case acAccount.SelectionLevel
                Case Is < 10
                    acAccount.SetSelected(0, 0, 0, 0)
                    acAccountTo.SetSelected(0, 0, 0, 0)
                    Select Case _Type
                        Case AccTypes.BookType.RootLedger
                            acAccount.SelectionLevel = ListLevel.RootDetailed
                            acAccountTo.SelectionLevel = ListLevel.RootDetailed
                        Case AccTypes.BookType.CommonLedger
                            acAccount.SelectionLevel = ListLevel.CommonDetailed
                            acAccountTo.SelectionLevel = ListLevel.CommonDetailed
                        Case AccTypes.BookType.DetailedLedger
                            acAccount.SelectionLevel = ListLevel.DetailedDetailed
                            acAccountTo.SelectionLevel = ListLevel.DetailedDetailed
                        Case AccTypes.BookType.DoubleDetailedLedger
                            acAccount.SelectionLevel = ListLevel.Level4Detailed
                            acAccountTo.SelectionLevel = ListLevel.Level4Detailed
                    End Select
                    acAccount.Enabled = AccForm.Count <= 1 AndAlso _Type <> AccTypes.BookType.JounalLedger
                    acAccountTo.Enabled = AccForm.Count <= 1 AndAlso _Type <> AccTypes.BookType.JounalLedger
            End Select
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Menu items follow their buttons' enabled state, so a shortcut cannot run an action whose
    ''' button is disabled.
    ''' </summary>
    Private Sub miShow_Click(ByVal sender As Object, ByVal e As EventArgs) Handles miShow.Click
        If Not btnShow.Enabled Then Exit Sub
        btnShow_Click(sender, e)
    End Sub
    Private Sub miPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles miPrint.Click
        If Not btnPrint.Enabled Then Exit Sub
        btnPrint_Click(sender, e)
    End Sub
    ''' <summary>
    ''' The menu's shortcut keys from any control of the panel: Mono keeps no shortcut that is set
    ''' after the item is added to the menu.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
        ' keyData includes the modifier bits, so a shortcut matches only with exactly its
        ' modifiers. A match consumes the key by returning True.
        For Each mi As ToolStripMenuItem In cmMain.Items
            If keyData = mi.ShortcutKeys Then mi.PerformClick() : Return True
        Next
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function
    Private Sub LedgerPanel_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Applies the same focus rule on first show as on later activations.
        Ledger_Activated(sender, e)
    End Sub

    Private Sub btnMoreAccount_Click(sender As Object, e As EventArgs) Handles btnMoreAccount.Click
        AccForm.Owner = Me
        AccForm.Show(acAccount, "انتخاب حساب")
        ' The enabled state is recomputed from AccForm's count right after Show returns.
        acAccount.Enabled = AccForm.Count <= 1 AndAlso _Type <> AccTypes.BookType.JounalLedger
    End Sub

    Private Sub acAccountTo_Validated(sender As Object, e As EventArgs) Handles acAccountTo.Validated
        ' A range end account allows only printing, so neither extra accounts nor the Show button
        ' are available. Without a range, Show also needs the matching report permission bit.
        btnMoreAccount.Enabled = acAccountTo.SelectedRow Is Nothing
        AccForm.Clear()
        Select Case _Type
            Case AccTypes.BookType.RootLedger
                btnShow.Enabled = acAccountTo.SelectedRow Is Nothing AndAlso CBool((PublicValues.CurUser.Access.Reports And Access.RootLedgerReports))
            Case AccTypes.BookType.CommonLedger
                btnShow.Enabled = acAccountTo.SelectedRow Is Nothing AndAlso CBool((PublicValues.CurUser.Access.Reports And Access.CommonLedgerReports))
            Case AccTypes.BookType.DetailedLedger
                btnShow.Enabled = acAccountTo.SelectedRow Is Nothing AndAlso CBool((PublicValues.CurUser.Access.Reports And Access.DetailedLedgerReports))
            Case AccTypes.BookType.DoubleDetailedLedger
                btnShow.Enabled = acAccountTo.SelectedRow Is Nothing AndAlso CBool((PublicValues.CurUser.Access.Reports And Access.DoubleDetailedLedgerReports))
            Case AccTypes.BookType.JounalLedger
                btnShow.Enabled = acAccountTo.SelectedRow Is Nothing AndAlso CBool((PublicValues.CurUser.Access.Reports And Access.JournalLedgerReports))
        End Select
        miShow.Enabled = btnShow.Enabled
    End Sub

    Private Sub rbBrief_CheckedChanged(sender As Object, e As EventArgs) Handles rbBrief.CheckedChanged
        ' Only rbBrief raises this event. rbBriefByDate is tested because leaving rbBrief for it
        ' raises the event too, and that unchecks the option without disabling it.
        If rbBrief.Checked OrElse rbBriefByDate.Checked Then
            cbSumNonCashed.Checked = False
        End If
        cbSumNonCashed.Enabled = Not rbBrief.Checked
    End Sub

    Private Sub cbNotSumUnreciveableCheque_CheckedChanged(sender As Object, e As EventArgs) Handles cbNotSumUnreciveableCheque.CheckedChanged
        ' The date box is only usable while the option that reads it is checked.
        txtDateNow.Enabled = cbNotSumUnreciveableCheque.Checked
    End Sub
End Class
