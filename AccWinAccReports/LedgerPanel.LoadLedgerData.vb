' Builds the ledger or journal lines for every checked company: it opens that company's
' connection, reloads its accounts and runs the shared adapter daDocumentGoods once per pass. Each
' pass picks a detailed, brief or brief-by-date query and fills a typed table. It then fills a
' small sum table and rewrites the descriptions. The results are merged into one table. The
' adapter's command text and type are saved before each pass and restored after it, so every pass
' and company starts from the same base command.
Imports AccWin.AccTools
Imports AccWin.AccTools.SharedData
Imports AccWinData

Partial Public Class LedgerPanel
    Inherits BaseForm

    ''' <summary>
    ''' For each checked company in pnlList, loads that company's account list, builds the ledger
    ''' filter and fills voucher lines in the chosen mode. An error for one company is shown and the
    ''' loop goes on to the next company. Returns the lines of every company and pass in one table,
    ''' and in DebitSum and CreditSum the sums of their lines before the period.
    ''' </summary>
    Friend Function LoadLedgerData(Optional ByRef DebitSum As Decimal = 0, Optional ByRef CreditSum As Decimal = 0) As dsReports.AccDocumentGoodsDataTable
        ' Filter and ListFilter are handed to ComputeLedgerFilter at the start of every pass and
        ' then used in every query of that pass.
        Dim Filter As String = ""
        Dim ListFilter As String = ""
        Dim DtSource As SqlClient.SqlConnection
        Dim DS As New dsAccounts
        ' DebitSum and CreditSum are ByRef, so they are reset here before they build up across all
        ' companies and passes.
        DebitSum = 0
        CreditSum = 0
        Dim dtAllDocGoods As New dsReports.AccDocumentGoodsDataTable
        ' The loop casts every control in pnlList to CheckBox. Each box's Tag chooses the company
        ' connection and its Text names the company in messages and split rows.
        For Each cb As CheckBox In pnlList.Controls
            If cb.Checked Then
                Try
                    ' DS is created once and reused for every company, and LoadAccList is called
                    ' into it for each company.
                    DtSource = PublicValues.GetConnection(cb.Tag)
                    Accounts.LoadAccList(DS, DtSource, False, False)
                    Dim DoAgain As Boolean = False
                    Do
                        ' If no filter can be built, a message names the company and its remaining
                        ' passes are skipped; no rows are added for it.
                        If Not ComputeLedgerFilter(DS, Filter, ListFilter) Then
                            FenletorLib.AzMsgBox.Show("اطلاعات " + cb.Text + _
                                vbCrLf + vbCrLf + _
                                "حساب با كد داده شده یافت نشد. چشم پوشی گردید.", "خطا در تولید گزارش")
                            Exit Do
                        End If
                        ' DoNext is read after the filter is built, and the loop repeats while it
                        ' was true, so one company may give several passes.
                        DoAgain = DoNext
                        daDocumentGoods.SelectCommand.Connection = DtSource
                        ' The command timeout is set to the connection's timeout in seconds.
                        daDocumentGoods.SelectCommand.CommandTimeout = DtSource.ConnectionTimeout
                        ' The base text is saved so the Finally block can restore it; otherwise
                        ' the next pass would append a second Where to the detailed query.
                        Dim CurrentCmd As String = daDocumentGoods.SelectCommand.CommandText
                        Dim dtDocGoods As New dsReports.AccDocumentGoodsDataTable
                        Dim dtDocSum As New DataTable
                        Try
                            If rbDetailed.Checked Then
                                ' Detailed mode keeps the adapter's own select and only adds the
                                ' filter.
                                daDocumentGoods.SelectCommand.CommandText &= " Where " & Filter
                            ElseIf rbBrief.Checked Then
                                ' With the full account, lines are grouped per document and per
                                ' full account path. Without it, ControlID and the detail IDs are
                                ' returned as 0 and lines are grouped per document and TotalID
                                ' only. Both group separately on dbo.IsZero(Credit).
                                If cbFullAccount.Checked Then
                                    daDocumentGoods.SelectCommand.CommandText = "SELECT ID, Number, UserNumber, DocDate, Flags, 0 as ItemID, TotalID, ControlID, DetailID1, DetailID2,IsPermanent, Sum(Credit) as Credit, Sum(Debit) as Debit, '" + _
                                        "به شــرح سنـد" + "' as Description, dbo.FARSI_DATE2(DocDate) as DocDatePer, 0 as Selected FROM AccDocumentGoodsPhase2 WITH(NOLOCK) " & _
                                        "Where " & Filter & " GROUP BY dbo.IsZero(Credit), ID, Number, UserNumber, DocDate, TotalID, ControlID, DetailID1, DetailID2, Flags, IsPermanent order by number"
                                Else
                                    daDocumentGoods.SelectCommand.CommandText = "SELECT ID, Number, UserNumber, DocDate, Flags, 0 as ItemID, TotalID, 0 as ControlID, 0 as DetailID1, 0 as DetailID2,IsPermanent, Sum(Credit) as Credit, Sum(Debit) as Debit, '" + _
                                    "به شــرح سنـد" + "' as Description, dbo.FARSI_DATE2(DocDate) as DocDatePer, 0 as Selected FROM AccDocumentGoodsPhase2 WITH(NOLOCK) " & _
                                        "Where " & Filter & " GROUP BY dbo.IsZero(Credit), ID, Number, UserNumber, DocDate, TotalID, Flags, IsPermanent order by number"
                                End If
                            ElseIf rbBriefByDate.Checked Then
                                ' The parameters are cleared so the stored procedure gets only
                                ' @DAYS and @StartDate.
                                daDocumentGoods.SelectCommand.Parameters.Clear()
                                daDocumentGoods.SelectCommand.CommandText = "CreateBreifByDateNumbers"
                                daDocumentGoods.SelectCommand.CommandType = CommandType.StoredProcedure
                                daDocumentGoods.SelectCommand.Parameters.Add("@DAYS", SqlDbType.Int)
                                daDocumentGoods.SelectCommand.Parameters.Item("@DAYS").Value = Me.txtBriefByDateDays.Value
                                daDocumentGoods.SelectCommand.Parameters.Add("@StartDate", SqlDbType.DateTime)
                                daDocumentGoods.SelectCommand.Parameters.Item("@StartDate").Value = Me.txtDateFrom.DateValue.GeorgianValue
                                ' The connection is opened only if it is closed, and the Finally
                                ' block closes it after the procedure whatever its state was
                                ' before.
                                If daDocumentGoods.SelectCommand.Connection.State = ConnectionState.Closed Then daDocumentGoods.SelectCommand.Connection.Open()
                                Try
                                    daDocumentGoods.SelectCommand.ExecuteNonQuery()
                                Finally
                                    daDocumentGoods.SelectCommand.Connection.Close()
                                End Try

                                ' The type is switched back to Text so the grouped select below
                                ' runs as SQL text. It groups by TempNumber and TempDate rather
                                ' than by document ID and date.
                                daDocumentGoods.SelectCommand.CommandType = CommandType.Text
                                daDocumentGoods.SelectCommand.CommandText = "SELECT 0 as ID, TempNumber as Number, Min(UserNumber) as UserNumber, TempDate as DocDate, Flags, 0 as ItemID, TotalID, 0 as ControlID, 0 as DetailID1, 0 as DetailID2,IsPermanent, Sum(Credit) as Credit, Sum(Debit) as Debit, '" + _
                                "به شــرح سنـد" + "' as Description, dbo.FARSI_DATE2(TempDate) as DocDatePer, 0 as Selected FROM AccDocumentGoodsPhase2 WITH(NOLOCK) " & _
                                "Where " & Filter & " GROUP BY dbo.IsZero(Credit), TempNumber, TempDate, TotalID, Flags, IsPermanent  order by number"
                            End If
                            dtDocGoods.BeginLoadData()
                            daDocumentGoods.Fill(dtDocGoods)
                            dtDocGoods.EndLoadData()

                            ' Rows tagged 1 and 2 hold the sums inside the filter; the sum loop
                            ' below reads only tags 3 and 4.
                            daDocumentGoods.SelectCommand.CommandText = "SELECT SUM(Credit) AS ValueSum, COUNT(*) AS ValueCount, 1 FROM dbo.AccDocumentGoods WITH(NOLOCK) WHERE (Credit > 0) AND " & Filter & " UNION" & _
                            " SELECT SUM(Debit) AS ValueSum, COUNT(*) AS ValueCount, 2 FROM dbo.AccDocumentGoods WITH(NOLOCK) WHERE (Debit > 0) AND " & Filter
                            daDocumentGoods.Fill(dtDocSum)


                            ' Appends rows tagged 3 and 4, the sums before the period, so dtDocSum
                            ' holds four rows for the loop below.
                            daDocumentGoods.SelectCommand.CommandText = _
                                "SELECT SUM(Credit) AS ValueSum, COUNT(*) AS ValueCount, 3 FROM dbo.AccDocumentGoods WITH(NOLOCK) WHERE (Credit > 0) AND " & ListFilter & " UNION" & _
                                " SELECT SUM(Debit) AS ValueSum, COUNT(*) AS ValueCount, 4 FROM dbo.AccDocumentGoods WITH(NOLOCK) WHERE (Debit > 0) AND " & ListFilter
                            daDocumentGoods.Fill(dtDocSum)
                            If rbBrief.Checked Then
                                ' The fixed suffix has one text for the journal book type and
                                ' another for every other type.
                                Dim ConstDesc As String
                                If Type <> AccTypes.BookType.JounalLedger Then
                                    ConstDesc = "به شرح مندرج در دفتر روزنامه"
                                Else
                                    ConstDesc = "به شــرح سنـد"
                                End If
                                'آماده سازی سر فصل ها
                                For X As Integer = dtDocGoods.Count - 1 To 0 Step -1

                                    Dim DocGoodsRow As dsReports.AccDocumentGoodsRow = dtDocGoods.Item(X)
                                    Dim TotalTitle As String = ""
                                    ' The title comes from DS.AccTotal. If no total matches
                                    ' TotalID, TotalTitle starts empty and TotalCode is left as it
                                    ' is, so only the suffix, if shown, becomes the description.
                                    Dim Total As dsAccounts.AccTotalRow = DS.AccTotal.FindByID(DocGoodsRow.TotalID)
                                    If Not Total Is Nothing Then
                                        TotalTitle = FenletorLib.Language.StandardText("(" & Total.Code & ") ", False, AppConfig.Global.ChangeDigitShapes) & Total.Title
                                        DocGoodsRow.TotalCode = Total.Code
                                    End If


                                    ' AppConfig settings decide whether the fixed suffix is added,
                                    ' with one setting for the journal and one for ledgers.
                                    If Type = AccTypes.BookType.JounalLedger Then
                                        If AppConfig.Global.ShowConstDescInJournal Then TotalTitle &= " - " & ConstDesc
                                    Else
                                        If AppConfig.Global.ShowConstDescInLedgers Then TotalTitle &= " - " & ConstDesc
                                    End If
                                    ' A grouped row that has both sides is split in two. For
                                    ' example, Credit 500 and Debit 300 become a new row with
                                    ' Credit 500 and Debit 0, while this row keeps Debit 300 with
                                    ' its credit set to 0.
                                    If DocGoodsRow.Credit <> 0 AndAlso DocGoodsRow.Debit <> 0 Then
                                        Dim newDocGoodsRow As dsReports.AccDocumentGoodsRow = _
                                            dtDocGoods.AddAccDocumentGoodsRow(DocGoodsRow.ID, DocGoodsRow.Number, DocGoodsRow.UserNumber, DocGoodsRow.DocDate, _
                                            DocGoodsRow.Flags, DocGoodsRow.IsPermanent, _
                                            DocGoodsRow.ItemID, DocGoodsRow.TotalID, 0, 0, 0, _
                                            DocGoodsRow.Credit, 0, TotalTitle, DocGoodsRow.DocDate, _
                                            DocGoodsRow.DocDatePer, DocGoodsRow.DocDatePer, If(Total IsNot Nothing, Total.Code, ""), "", "", "", "", 0, 0, False, 0, 0, 0, False, cb.Text, 0, 0, 0, 0, "", 0, Now.Date, "", "", "", 0, "-1")
                                        ' The split row gets null colors rather than the ones in
                                        ' the constructor arguments.
                                        newDocGoodsRow.SetForeColorNull()
                                        newDocGoodsRow.SetBackColorNull()
                                        DocGoodsRow.Credit = 0
                                    End If
                                    ' The original row gets the same title as its split row.
                                    DocGoodsRow.Description = TotalTitle
                                Next
                            Else


                                ' In detailed and brief-by-date modes, only the journal changes
                                ' descriptions. Each row is prefixed with its account code and
                                ' title, found through SharedData by all four IDs.
                                If Type = AccTypes.BookType.JounalLedger Then
                                    For Each DocGoodsRow As dsReports.AccDocumentGoodsRow In dtDocGoods
                                        Dim Account As dsAccounts.AccListRow = SharedData.FindAccListRow(DocGoodsRow.TotalID, DocGoodsRow.ControlID, DocGoodsRow.DetailID1, DocGoodsRow.DetailID2, True, False)
                                        ' ShowDocDescInJournal decides whether the line's own
                                        ' description is kept after the account prefix.
                                        If AppConfig.Global.ShowDocDescInJournal Then
                                            DocGoodsRow.Description = "(" & Common.MakeCodeJoinable(Account.Code) & ")" & " " & Account.Title & " - " & DocGoodsRow.Description
                                        Else
                                            DocGoodsRow.Description = "(" & Common.MakeCodeJoinable(Account.Code) & ")" & " " & Account.Title
                                        End If

                                    Next
                                End If
                            End If
                        Finally
                            ' The text and type are restored even when a query throws, so the next
                            ' pass or company starts from the saved text.
                            daDocumentGoods.SelectCommand.CommandText = CurrentCmd
                            daDocumentGoods.SelectCommand.CommandType = CommandType.Text

                        End Try
                        ' Merge adds this pass's rows to the table for all companies. Split rows
                        ' carry the company name from cb.Text.
                        dtAllDocGoods.Merge(dtDocGoods)
                        ' The sums build up across passes and companies. The loop matches rows by
                        ' their tag rather than by position, so row order does not matter. Only a
                        ' date or number period has lines before it; otherwise they are its own.
                        If cbSumOfPreviusePage.Checked AndAlso (rbByDate.Checked OrElse rbByDocNo.Checked) Then
                            ' Each Fill gives one row per half of the UNION, so dtDocSum has four
                            ' rows here. For example, a tag 3 ValueSum of 1200 adds 1200 to
                            ' CreditSum. A DBNull sum, when no lines match, is skipped.
                            For X As Integer = 0 To 3
                                Select Case dtDocSum.Rows(X).Item(2)
                                    Case 3
                                        If Not dtDocSum.Rows(X).Item(0) Is DBNull.Value Then
                                            CreditSum += dtDocSum.Rows(X).Item(0)
                                        End If
                                    Case 4
                                        If Not dtDocSum.Rows(X).Item(0) Is DBNull.Value Then
                                            DebitSum += dtDocSum.Rows(X).Item(0)
                                        End If
                                End Select
                            Next
                        End If

                    Loop While DoAgain
                Catch ex As Exception
                    ' Any error for this company, including one from a query, is shown and the
                    ' outer loop goes on to the next checked box.
                    FenletorLib.azExceptionShow.Show(ex, "", "")
                End Try
            End If
        Next
        ' This runs after all companies are done, even when no box was checked.
        acAccount.SelectAll()
        ' The table holds only the rows of the passes that completed; a company that threw part
        ' way adds nothing for that pass.
        Return dtAllDocGoods
    End Function


End Class
