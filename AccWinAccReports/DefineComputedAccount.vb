Imports AccWin.AccTools
Imports FenletorLib
Public Class DefineComputedAccount
    Inherits BaseForm

#Region "Control Arrays"
    Private Function acControls(ByVal n As Integer) As AccAccountFull
        ' Row controls are found by name, padded to two digits, across all nested containers. If
        ' no control has that name, indexing the empty result throws.
        Return DirectCast(Controls.Find("ac" & n.ToString("00"), True)(0), AccAccountFull)
    End Function
    Private Function valControls(ByVal n As Integer) As AccNumber2
        Return DirectCast(Controls.Find("txtValue" & n.ToString("00"), True)(0), AccNumber2)
    End Function
    Private Function percentControls(ByVal n As Integer) As AccNumber2
        Return DirectCast(Controls.Find("txtPercent" & n.ToString("00"), True)(0), AccNumber2)
    End Function
    Private Function cbControls(ByVal n As Integer) As ComboBox
        Return DirectCast(Controls.Find("cb" & n.ToString("00"), True)(0), ComboBox)
    End Function

#End Region

    Public dtAccounts As New AccWinData.dsDoc.AccChequeAccountsDataTable

    Private Sub DefineComputedAccount_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim cnt As Integer = 1
        ' Rows past the existing panels get a new panel first, so the lookups below find "ac" &
        ' cnt.
        For Each dr As AccWinData.dsDoc.AccChequeAccountsRow In dtAccounts
            If cnt > pnlMain.Controls.Count Then
                If cnt <= 50 Then
                    btnAddControl_Click(sender, e)
                Else
                    AzMsgBox.Show("در این قسمت حداكثر 50 حساب قابل قبول است", "توجه")
                    Exit For
                End If
            End If
            acControls(cnt).SetSelected(dr.TotalID, dr.ControlID, dr.DetailID1, dr.DetailID2)
            percentControls(cnt).Value = dr.ChequeValue
            ' A null Type is written back as 0 (balance), which is also the index used below.
            If dr.IsTypeNull Then dr.Type = 0
            cbControls(cnt).SelectedIndex = dr.Type
            cnt += 1
        Next

        ' Unfilled rows are cleared to no account, 100 percent and balance.
        For i As Integer = dtAccounts.Count + 1 To pnlMain.Controls.Count
            acControls(i).SetSelected(0, 0, 0, 0)
            percentControls(i).Value = 100
            cbControls(i).SelectedIndex = 0
        Next
        ComputeValues()
        txtTitle.Focus()
    End Sub

    Private Sub ComputeValues()
        lblSum.Value = 0
        ' Every child of pnlMain counts as one row, so pnlMain must hold only row panels.
        For i As Integer = 1 To pnlMain.Controls.Count
            Dim acc As AccConfigurationValues.Account = acControls(i).SelectedAcc
            If acc.TotalID > 0 Then
                Dim Deb As Decimal
                Dim Cred As Decimal
                SharedData.FindValues(Nothing, acc.TotalID, acc.ControlID, acc.DetailID1, acc.DetailID2, Deb, Cred, False)
                Select Case cbControls(i).SelectedIndex
                    Case 1
                        valControls(i).Value = Deb * percentControls(i).Value / 100
                    Case 2
                        valControls(i).Value = Cred * percentControls(i).Value / 100
                    ' Balance is credit minus debit. Example: debit 1000, credit 1500, 40 percent
                    ' gives (1500 - 1000) * 40 / 100 = 200.
                    Case Else
                        valControls(i).Value = (Cred - Deb) * percentControls(i).Value / 100
                End Select
                lblSum.Value += valControls(i).Value
            Else
                ' Rows with no account show zero and are left out of the sum.
                valControls(i).Value = 0
            End If
        Next
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        If txtTitle.Text.Trim.Length <= 0 Then
            AzMsgBox.Show("لازم است عنوان را مشخص نمایید.", "توجه", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtTitle.Focus()
            Return
        End If
        dtAccounts.Clear()
        For i As Integer = 1 To pnlMain.Controls.Count
            Dim acc As AccConfigurationValues.Account = acControls(i).SelectedAcc
            If acc.TotalID > 0 Then
                ' The row number i is stored, so empty rows leave gaps in the numbering.
                dtAccounts.AddAccChequeAccountsRow(i, acc.TotalID, acc.ControlID, acc.DetailID1, acc.DetailID2, percentControls(i).Value, cbControls(i).SelectedIndex)
            End If
        Next
        ' Set only here: under Mono a modal form closes as soon as its DialogResult is set.
        DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Only the designer rows are listed here. Added rows are wired with AddHandler.
    ''' </summary>
    Private Sub txtValue01_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        txtPercent01.Validated, txtPercent02.Validated, txtPercent03.Validated, txtPercent04.Validated, _
        txtPercent05.Validated, txtPercent06.Validated, txtPercent07.Validated, txtPercent08.Validated, _
        txtPercent09.Validated, txtPercent10.Validated, txtPercent11.Validated, txtPercent12.Validated, _
        txtPercent13.Validated, txtPercent14.Validated
        ComputeValues()
    End Sub


    Private Sub btnAddControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddControl.Click
        Dim ac01 As New AccAccountFull
        Dim txtValue01 As New AccNumber2
        Dim txtPercent01 As New AccNumber2
        Dim Panel01 As New Panel
        Dim Label01 As New Label
        Dim cb01 As New ComboBox

        ' The new number is computed before the panel is added, so these names continue the
        ' sequence.
        ac01.Name = "ac" & (pnlMain.Controls.Count + 1)
        txtValue01.Name = "txtValue" & (pnlMain.Controls.Count + 1)
        txtPercent01.Name = "txtPercent" & (pnlMain.Controls.Count + 1)
        Panel01.Name = "pnl" & (pnlMain.Controls.Count + 1)
        Label01.Text = CStr(pnlMain.Controls.Count + 1)
        Label01.Dock = DockStyle.Right
        txtValue01.Dock = DockStyle.Left
        txtPercent01.Dock = DockStyle.Right
        ac01.Dock = DockStyle.Fill

        Panel01.Dock = DockStyle.Top
        Panel01.Height = pnl01.Height
        Label01.Width = Me.Label01.Width
        Label01.Font = Me.Label01.Font
        txtValue01.Width = Me.txtValue01.Width
        txtValue01.ReadOnly = True
        txtValue01.TabStop = False
        cb01.Name = "cb" & (pnlMain.Controls.Count + 1)
        cb01.Dock = DockStyle.Left
        cb01.Items.AddRange(New Object() {"مانده", "بدهكار", "بستانكار"})
        cb01.Size = New Drawing.Size(90, 27)
        cb01.Text = "بدهكار"

        txtPercent01.Value = 100
        txtPercent01.Width = Me.txtPercent01.Width
        AddHandler txtValue01.Validated, AddressOf txtValue01_Validated
        AddHandler txtPercent01.Validated, AddressOf txtValue01_Validated

        Panel01.Controls.Add(ac01)
        Panel01.Controls.Add(txtValue01)
        Panel01.Controls.Add(txtPercent01)
        Panel01.Controls.Add(Label01)
        Panel01.Controls.Add(cb01)
        pnlMain.SuspendLayout()
        pnlMain.Controls.Add(Panel01)
        ' With top docking, index 0 docks last, so the new row appears below the existing ones.
        pnlMain.Controls.SetChildIndex(Panel01, 0)
        pnlMain.ResumeLayout()
        pnlMain.ScrollControlIntoView(Panel01)
        btnAddControl.Text = "ایجاد فضا برای حساب شماره " & pnlMain.Controls.Count + 1
        If pnlMain.Controls.Count >= 50 Then
            btnAddControl.Text = "حداكثر 50 حساب قابل قبول است!"
            btnAddControl.Enabled = False
        End If
    End Sub

End Class
