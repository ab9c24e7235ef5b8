Imports AccWin.AccReports

''' <summary>
''' The dialogs of the tools menu: the computed account and the paper margins.
''' </summary>
<TestFixture>
Public Class ToolDialogsTests

    <Test>
    Public Sub ComputedAccountWithoutATitleStaysOpenWithItsRows()
        Using f As New DefineComputedAccount
            ' 1-03 receivables, half its balance.
            Dim row As DataRow = f.dtAccounts.AddAccChequeAccountsRow(1, 1, 103, 0, 0, 50D, 0)
            Dim title As TextBox = Setup.Member(f, "txtTitle")
            Dim ok As Button = Setup.Member(f, "btnOk")
            ' stepNo orders the ticks. First OK is pressed; then the warning box is answered; then
            ' the form's state is recorded and the form is cancelled to end ShowDialog.
            Dim stepNo As Integer = 0, open As Boolean = False, focused As Boolean = False
            Using t As New Timer With {.Interval = 100}
                AddHandler t.Tick, Sub()
                                       Dim box As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(b) b.Text = "توجه")
                                       If stepNo = 0 Then
                                           stepNo = 1
                                           ' BeginInvoke queues the click so it runs in the
                                           ' dialog's loop after ShowDialog starts, not inside the
                                           ' tick.
                                           f.BeginInvoke(New MethodInvoker(AddressOf ok.PerformClick))
                                       ElseIf stepNo = 1 AndAlso box IsNot Nothing Then
                                           stepNo = 2
                                           ' Setting DialogResult closes the modal message box.
                                           box.DialogResult = DialogResult.OK
                                       ElseIf stepNo = 2 Then
                                           open = f.Visible
                                           focused = f.ActiveControl Is title
                                           ' Cancel ends f's ShowDialog, so the test can go on to
                                           ' its asserts.
                                           f.DialogResult = DialogResult.Cancel
                                       End If
                                   End Sub
                t.Start()
                f.ShowDialog()
            End Using
            Assert.That(open, [Is].True)
            Assert.That(focused, [Is].True)
            ' OK with an empty title leaves the row that was added before as the table's only row.
            Assert.That(f.dtAccounts.Rows.Cast(Of DataRow), [Is].EqualTo({row}))
        End Using
    End Sub

    <Test>
    Public Sub ComputedAccountKeepsFiftyRowsOnOk()
        Using f As New DefineComputedAccount
            For i As Integer = 1 To 50
                ' Fifty rows, each with its own first value from 1 to 50.
                f.dtAccounts.AddAccChequeAccountsRow(i, 1, 103, 0, 0, 100D, 0)
            Next
            Dim warned As Boolean = False
            Using t As New Timer With {.Interval = 100}
                AddHandler t.Tick, Sub()
                                       For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(b) b.Text = "توجه").ToList
                                           warned = True
                                           box.DialogResult = DialogResult.OK
                                       Next
                                   End Sub
                t.Start()
                f.Show()
            End Using
            ' A non-empty title, so OK does not stop on the empty-title case of the test above.
            CType(Setup.Member(f, "txtTitle"), TextBox).Text = "پنجاه حساب"
            CType(Setup.Member(f, "btnOk"), Button).PerformClick()
            Assert.That(warned, [Is].False)
            ' All 50 rows must still be there after OK.
            Assert.That(f.dtAccounts.Count, [Is].EqualTo(50))
        End Using
    End Sub

    <Test>
    Public Sub PaperPresetSetsTheSizeAndThePreviewFollowsTheMargins()
        Using f As New PaperMargins
            f.Show()
            CType(Setup.Member(f, "rbA3Portrait"), RadioButton).Checked = True
            f.txtLeft.Value = 30
            f.txtUp.Value = 10
            ' The A3 portrait preset sets width 297 and height 420.
            Assert.That({f.txtWidth.Value, f.txtHeight.Value}, [Is].EqualTo({297D, 420D}))
            ' The preview panel uses one pixel per unit of paper size.
            Assert.That(f.pnlPaper.Size, [Is].EqualTo(New Drawing.Size(297, 420)))
            ' The white printing area fills the paper inside the margins (right and bottom 20).
            Dim inner As Drawing.Size = f.pnlPaper.ClientSize
            ' Left 30 and top 10 come from the margins just set. Width is inner − 30 − 20 = inner
            ' − 50, and height is inner − 10 − 20 = inner − 30.
            Assert.That(CType(Setup.Member(f, "Label1"), Label).Bounds, [Is].EqualTo(New Drawing.Rectangle(30, 10, inner.Width - 50, inner.Height - 30)))
        End Using
    End Sub
End Class
