Imports AccWin.AccTools
Imports AccWinData

''' <summary>
''' Shows on screen the ledger a LedgerPanel describes: the items of the period in document order,
''' each with the running balance that starts from the balance of the items before the period.
''' </summary>
Public Class LedgerShow
    Public Delegate Sub ShowDocHandler(sender As Object, e As ShowDocEvent)

    ''' <summary>
    ''' The document and the account of the ledger row that was double-clicked.
    ''' </summary>
    Public Class ShowDocEvent
        Inherits EventArgs
        Public DocID, DocNumber, ItemID, TotalID, ControlID, DetailID1, DetailID2 As Long
    End Class

    Public Event ShowDocument As ShowDocHandler

    ' What the goods info needs, kept from the panel at Show, as the panel may be closed before.
    Private Accounts As New List(Of DataRow)
    Private Goods As DataRow
    Private DocIDs As String = ""

    Public Overloads Sub Show(owner As LedgerPanel, journalFormat As Boolean, preSelectItems As Long())
        Dim Items As New dsReports.AccDocumentGoodsDataTable
        Dim Before As New DataTable
        Dim FilterFull As String = "", FilterBefore As String = "", FilterNoDate As String = ""
        Dim da As New SqlClient.SqlDataAdapter("", SharedData.MainConnection)
        Dim BeforeDebit As Decimal = 0, BeforeCredit As Decimal = 0
        ' With combined reports the items are the checked companies' lines, and the sums before
        ' them are those LoadLedgerData gives.
        If AccToolsSettings.UseCombinedReports Then
            Items = owner.LoadLedgerData(BeforeDebit, BeforeCredit)
        Else
            ' An account range gives one filter per account; the items of them all go into one list.
            Dim DoAgain As Boolean
            Do
                DoAgain = owner.ComputeLedgerFilter(FilterFull, FilterBefore, FilterNoDate)
                da.SelectCommand.CommandText = "SELECT * FROM AccDocumentGoodsPhase2 WITH(NOLOCK) Where " & FilterFull
                da.Fill(Items)
                ' Only a date or number period has items before it to carry forward.
                If owner.rbByDate.Checked OrElse owner.rbByDocNo.Checked Then
                    da.SelectCommand.CommandText = "SELECT SUM(Debit), SUM(Credit) FROM AccDocumentGoodsPhase2 WITH(NOLOCK) Where " & FilterBefore
                    da.Fill(Before)
                End If
            Loop While DoAgain
        End If

        Dim Balance As Decimal = BeforeDebit - BeforeCredit, SumDebit As Decimal = 0, SumCredit As Decimal = 0
        For Each r As DataRow In Before.Rows
            If Not IsDBNull(r(0)) Then Balance += r(0)
            If Not IsDBNull(r(1)) Then Balance -= r(1)
        Next
        dgvLedger.Rows.Add(Nothing, Nothing, "مانده از قبل", Nothing, Nothing, Math.Abs(Balance), Side(Balance))

        Dim IDs As New List(Of String)
        Items.DefaultView.Sort = "Number, ShowOrder, ItemID"
        Using doc As New Document
            For Each v As DataRowView In Items.DefaultView
                Dim r As dsReports.AccDocumentGoodsRow = v.Row
                Dim Desc As String = r("Description") & ""
                ' The journal names each item's account, as the combined report does.
                If owner.Type = AccTypes.BookType.JounalLedger Then
                    Dim Account As dsAccounts.AccListRow = SharedData.FindAccListRow(r.TotalID, r.ControlID, r.DetailID1, r.DetailID2, True, False)
                    If Account IsNot Nothing Then
                        Desc = "(" & Common.MakeCodeJoinable(Account.Code) & ")" & " " & Account.Title & If(SharedData.AppConfig.Global.ShowDocDescInJournal, " - " & Desc, "")
                    End If
                End If
                Dim FactorID As Long = 0
                If journalFormat Then
                    Select Case doc.FindRelatedObject(r.ItemID, FactorID)
                        Case Document.RelatedObjectType.SellFactor, Document.RelatedObjectType.SellFactorTrucks, Document.RelatedObjectType.Factor, Document.RelatedObjectType.FactorBreif
                        Case Else
                            FactorID = 0
                    End Select
                End If
                Balance += r.Debit - r.Credit
                SumDebit += r.Debit
                SumCredit += r.Credit
                Dim i As Integer = dgvLedger.Rows.Add(r.Number, r.DocDatePer, Desc, r.Debit, r.Credit, Math.Abs(Balance), Side(Balance), If(FactorID > 0, CObj(FactorID), Nothing))
                dgvLedger.Rows(i).Tag = r
                If Not IDs.Contains(r.ID.ToString) Then IDs.Add(r.ID.ToString)
            Next
        End Using
        colFactor.Visible = journalFormat
        lblSumDebit.Value = SumDebit
        lblSumCredit.Value = SumCredit
        lblBalance.Value = Math.Abs(Balance)
        lblSide.Text = Side(Balance)

        ' The goods info covers the ledger's account (or its several accounts), the panel's goods
        ' account and the documents listed.
        DocIDs = String.Join(",", IDs)
        If owner.AccForm.Count > 1 Then
            For Each ctl As Control In owner.AccForm.Controls
                If ctl.GetType Is GetType(AccAccountFull) AndAlso CType(ctl, AccAccountFull).SelectedRow IsNot Nothing Then Accounts.Add(CType(ctl, AccAccountFull).SelectedRow)
            Next
        ElseIf owner.acAccount.SelectedRow IsNot Nothing Then
            Accounts.Add(owner.acAccount.SelectedRow)
        End If
        If owner.acGoodsType.Enabled Then Goods = owner.acGoodsType.SelectedRow
        miGoodsInfo.Enabled = Accounts.Count > 0
        Me.Text = owner.Text.Replace("تهیه", "").Trim & If(Accounts.Count > 1, " - چند حساب", If(Accounts.Count = 1, " - " & Accounts(0)("Title"), ""))

        MyBase.Show()
        ' preSelectItems: 0 = document number, 1 = account ID (of any level), 2 = item ID; a 0 matches any.
        If preSelectItems IsNot Nothing Then
            For Each gr As DataGridViewRow In dgvLedger.Rows
                Dim r As dsReports.AccDocumentGoodsRow = gr.Tag
                If r IsNot Nothing AndAlso r.Number = preSelectItems(0) AndAlso _
                    (preSelectItems(1) = 0 OrElse Array.IndexOf(New Long() {r.TotalID, r.ControlID, r.DetailID1, r.DetailID2}, preSelectItems(1)) >= 0) AndAlso _
                    (preSelectItems(2) = 0 OrElse r.ItemID = preSelectItems(2)) Then
                    dgvLedger.CurrentCell = gr.Cells(0)
                    Exit For
                End If
            Next
        End If
    End Sub

    Private Function Side(Balance As Decimal) As String
        If Balance > 0 Then Return "بدهکار"
        If Balance < 0 Then Return "بستانکار"
        Return "-"
    End Function

    Private Sub dgvLedger_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvLedger.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        Dim r As dsReports.AccDocumentGoodsRow = dgvLedger.Rows(e.RowIndex).Tag
        If r Is Nothing Then Exit Sub
        RaiseEvent ShowDocument(Me, New ShowDocEvent With {.DocID = r.ID, .DocNumber = r.Number, .ItemID = r.ItemID, _
            .TotalID = r.TotalID, .ControlID = r.ControlID, .DetailID1 = r.DetailID1, .DetailID2 = r.DetailID2})
    End Sub

    Private Sub miGoodsInfo_Click(sender As Object, e As EventArgs) Handles miGoodsInfo.Click
        Dim n As Integer = Accounts.Count - 1
        Dim tt(n), cc(n), dd1(n), dd2(n), g(3) As Long
        For i As Integer = 0 To n
            tt(i) = Accounts(i)("TotalID") : cc(i) = Accounts(i)("ControlID") : dd1(i) = Accounts(i)("DetailID1") : dd2(i) = Accounts(i)("DetailID2")
        Next
        If Goods IsNot Nothing Then
            g(0) = Goods("TotalID") : g(1) = Goods("ControlID") : g(2) = Goods("DetailID1") : g(3) = Goods("DetailID2")
        End If
        If n = 0 Then
            Call New AccountInfo().ShowDialog(tt(0), cc(0), dd1(0), dd2(0), g(0), g(1), g(2), g(3), DocIDs)
        Else
            Call New AccountInfo().ShowDialog(tt, cc, dd1, dd2, g(0), g(1), g(2), g(3), DocIDs)
        End If
    End Sub
End Class
