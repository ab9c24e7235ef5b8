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
            Dim stepNo As Integer = 0, open As Boolean = False, focused As Boolean = False
            Using t As New Timer With {.Interval = 100}
                AddHandler t.Tick, Sub()
                                       Dim box As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(b) b.Text = "توجه")
                                       If stepNo = 0 Then
                                           stepNo = 1
                                           f.BeginInvoke(New MethodInvoker(AddressOf ok.PerformClick))
                                       ElseIf stepNo = 1 AndAlso box IsNot Nothing Then
                                           stepNo = 2
                                           box.DialogResult = DialogResult.OK
                                       ElseIf stepNo = 2 Then
                                           open = f.Visible
                                           focused = f.ActiveControl Is title
                                           f.DialogResult = DialogResult.Cancel
                                       End If
                                   End Sub
                t.Start()
                f.ShowDialog()
            End Using
            Assert.That(open, [Is].True)
            Assert.That(focused, [Is].True)
            Assert.That(f.dtAccounts.Rows.Cast(Of DataRow), [Is].EqualTo({row}))
        End Using
    End Sub
End Class
