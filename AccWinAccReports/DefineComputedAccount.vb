' Implements a dialog for defining a computed account as a list of weighted account rows. The
' caller fills dtAccounts before showing the form. Load builds one panel per row, adding panels as
' needed, and ComputeValues shows each account's figure scaled by its percent, plus a total. OK
' writes the selected rows back into dtAccounts. The numbered row controls are looked up by name,
' and that lookup depends on how panels are counted and named.
Imports AccWin.AccTools
Imports FenletorLib
Public Class DefineComputedAccount
    Inherits BaseForm

#Region "Control Arrays"
    ''' <summary>
    ''' Controls.Find searches nested panels by a two-digit name such as "ac07". Indexing (0) throws
    ''' if no control has that name, so every n up to pnlMain.Controls.Count must have a matching
    ''' control.
    ''' </summary>
    Private Function acControls(ByVal n As Integer) As AccAccountFull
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

    ''' <summary>
    ''' This table carries rows in from the caller and back out on OK. It is cleared and rebuilt
    ''' there, so the caller reads the edited rows from the same instance.
    ''' </summary>
    Public dtAccounts As New AccWinData.dsDoc.AccChequeAccountsDataTable

    Private Sub DefineComputedAccount_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim cnt As Integer = 1
        For Each dr As AccWinData.dsDoc.AccChequeAccountsRow In dtAccounts
            ' pnlMain.Controls.Count is the number of row panels. When the rows run past the
            ' existing panels, one more panel is added per row, up to 50; rows after that are
            ' dropped.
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
            ' A missing Type becomes 0 here so SelectedIndex gets a valid index, and the row
            ' itself is updated too.
            If dr.IsTypeNull Then dr.Type = 0
            cbControls(cnt).SelectedIndex = dr.Type
            cnt += 1
        Next

        ' Panels not filled from the table are reset to an empty account, 100 percent and index 0.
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
        ' Each row's value is a share of the account's debit, credit or balance. For example, with
        ' Deb 1000, Cred 1500, percent 50 and index 0, the value is (1500-1000)*50/100 = 250.
        For i As Integer = 1 To pnlMain.Controls.Count
            Dim acc As AccConfigurationValues.Account = acControls(i).SelectedAcc
            If acc.TotalID > 0 Then
                Dim Deb As Decimal
                Dim Cred As Decimal
                SharedData.FindValues(Nothing, acc.TotalID, acc.ControlID, acc.DetailID1, acc.DetailID2, Deb, Cred, False)
                ' The indices follow the combo item order set in btnAddControl_Click: 1 uses
                ' debit, 2 uses credit, and any other index uses credit minus debit.
                Select Case cbControls(i).SelectedIndex
                    Case 1
                        valControls(i).Value = Deb * percentControls(i).Value / 100
                    Case 2
                        valControls(i).Value = Cred * percentControls(i).Value / 100
                    Case Else
                        valControls(i).Value = (Cred - Deb) * percentControls(i).Value / 100
                End Select
                lblSum.Value += valControls(i).Value
            Else
                ' Rows with no account selected count as zero and add nothing to lblSum.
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
        ' Rows with TotalID 0 are skipped. The stored row number is the panel index i, so the
        ' numbers can have gaps.
        dtAccounts.Clear()
        For i As Integer = 1 To pnlMain.Controls.Count
            Dim acc As AccConfigurationValues.Account = acControls(i).SelectedAcc
            If acc.TotalID > 0 Then
                dtAccounts.AddAccChequeAccountsRow(i, acc.TotalID, acc.ControlID, acc.DetailID1, acc.DetailID2, percentControls(i).Value, cbControls(i).SelectedIndex)
            End If
        Next
        ' Set only here: under Mono a modal form closes as soon as its DialogResult is set.
        DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Recomputes every row and the total whenever a percent box loses focus after a valid edit.
    ''' Panels added at run time hook into this same handler.
    ''' </summary>
    Private Sub txtValue01_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        txtPercent01.Validated, txtPercent02.Validated, txtPercent03.Validated, txtPercent04.Validated, _
        txtPercent05.Validated, txtPercent06.Validated, txtPercent07.Validated, txtPercent08.Validated, _
        txtPercent09.Validated, txtPercent10.Validated, txtPercent11.Validated, txtPercent12.Validated, _
        txtPercent13.Validated, txtPercent14.Validated
        ComputeValues()
    End Sub


    Private Sub btnAddControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddControl.Click
        Dim acNew As New AccAccountFull
        Dim txtValueNew As New AccNumber2
        Dim txtPercentNew As New AccNumber2
        Dim pnlNew As New Panel
        Dim lblNew As New Label
        Dim cbNew As New ComboBox

        ' Each new row is named from the current panel count plus one, so acControls and the other
        ' lookups can find row n by name.
        acNew.Name = "ac" & (pnlMain.Controls.Count + 1)
        txtValueNew.Name = "txtValue" & (pnlMain.Controls.Count + 1)
        txtPercentNew.Name = "txtPercent" & (pnlMain.Controls.Count + 1)
        pnlNew.Name = "pnl" & (pnlMain.Controls.Count + 1)
        lblNew.Text = CStr(pnlMain.Controls.Count + 1)
        lblNew.Dock = DockStyle.Right
        txtValueNew.Dock = DockStyle.Left
        txtPercentNew.Dock = DockStyle.Right
        acNew.Dock = DockStyle.Fill

        pnlNew.Dock = DockStyle.Top
        pnlNew.Height = pnl01.Height
        lblNew.Width = Me.Label01.Width
        lblNew.Font = Me.Label01.Font
        txtValueNew.Width = Me.txtValue01.Width
        ' The value box is display-only because ComputeValues overwrites it.
        txtValueNew.ReadOnly = True
        txtValueNew.TabStop = False
        cbNew.Name = "cb" & (pnlMain.Controls.Count + 1)
        cbNew.Dock = DockStyle.Left
        cbNew.Items.AddRange(New Object() {"مانده", "بدهكار", "بستانكار"})
        cbNew.Size = New Drawing.Size(90, 27)
        cbNew.Text = "بدهكار"

        txtPercentNew.Value = 100
        txtPercentNew.Width = Me.txtPercent01.Width
        AddHandler txtValueNew.Validated, AddressOf txtValue01_Validated
        AddHandler txtPercentNew.Validated, AddressOf txtValue01_Validated

        pnlNew.Controls.Add(acNew)
        pnlNew.Controls.Add(txtValueNew)
        pnlNew.Controls.Add(txtPercentNew)
        pnlNew.Controls.Add(lblNew)
        pnlNew.Controls.Add(cbNew)
        pnlMain.SuspendLayout()
        pnlMain.Controls.Add(pnlNew)
        ' Docked controls are laid out in reverse child order, so moving the new Top-docked panel
        ' to index 0 places it below the existing rows.
        pnlMain.Controls.SetChildIndex(pnlNew, 0)
        pnlMain.ResumeLayout()
        pnlMain.ScrollControlIntoView(pnlNew)
        btnAddControl.Text = "ایجاد فضا برای حساب شماره " & pnlMain.Controls.Count + 1
        ' This is the same 50-row limit that the Load loop enforces.
        If pnlMain.Controls.Count >= 50 Then
            btnAddControl.Text = "حداكثر 50 حساب قابل قبول است!"
            btnAddControl.Enabled = False
        End If
    End Sub

End Class
