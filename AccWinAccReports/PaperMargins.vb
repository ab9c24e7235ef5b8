' Lets the user choose a paper size and margins and shows them as a live preview. The five
' A-series radio buttons fill the width and height boxes with the standard size in millimetres,
' and Custom unlocks them for typing. Every change to a size or margin box rebuilds the preview
' panel and moves the boxes around it. Two colour buttons each hold a colour chosen through a
' shared dialog.
Imports FenletorLib
Public Class PaperMargins
    Private Sub txtUp_ValueChanged(sender As System.Object, e As System.EventArgs) Handles txtUp.ValueChanged, txtLeft.ValueChanged, txtHeight.ValueChanged, txtRight.ValueChanged, txtDown.ValueChanged, txtWidth.ValueChanged
        ' Skips layout while the form is hidden, for example when Load checks a radio button and
        ' its handler calls this one.
        If Me.Visible = True Then
            pnlPaper.Size = New Size(txtWidth.Value, txtHeight.Value)
            pnlPaper.Padding = New Windows.Forms.Padding(CInt(txtLeft.Value), CInt(txtUp.Value), CInt(txtRight.Value), CInt(txtDown.Value))

            If Me.Top < 0 Then Me.Top = 0
            ' The right-hand controls follow the panel's width: a width of 210 puts them at x =
            ' 310.
            Label2.Location = New Point(CInt(100 + txtWidth.Value), 177)
            ' With a height of 297, the bottom margin box lands at y = 441, and the form ends 100
            ' pixels below it.
            txtDown.Location = New Point(35, CInt(144 + txtHeight.Value))
            txtLeft.Location = New Point(35, CInt(160 + txtHeight.Value / 2))
            txtRight.Location = New Point(CInt(100 + txtWidth.Value), CInt(155 + txtHeight.Value / 2))
            txtUp.Location = New Point(35, 177)
            Me.Height = txtDown.Bottom + 100
        End If
    End Sub

    Private Sub rbA4Portrait_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbA4Portrait.CheckedChanged, rbA5Portrait.CheckedChanged, _
                                                                                                    rbA3Portrait.CheckedChanged, rbA5Landscape.CheckedChanged, _
                                                                                                    rbA4Landscape.CheckedChanged, rbCustom.CheckedChanged
        ' Both boxes start locked, and only the Custom branch unlocks them.
        txtWidth.Enabled = False
        txtHeight.Enabled = False
        If rbA5Portrait.Checked = True Then
            txtWidth.Value = 148
            txtHeight.Value = 210
        ElseIf rbA5Landscape.Checked = True Then
            txtWidth.Value = 210
            txtHeight.Value = 148
        ElseIf rbA4Portrait.Checked = True Then
            txtWidth.Value = 210
            txtHeight.Value = 297
        ElseIf rbA4Landscape.Checked = True Then
            txtWidth.Value = 297
            txtHeight.Value = 210
        ElseIf rbA3Portrait.Checked = True Then
            txtWidth.Value = 297
            txtHeight.Value = 420
        Else
            txtWidth.Enabled = True
            txtHeight.Enabled = True
        End If
        ' Called directly because selecting a size whose values are already set raises no
        ' ValueChanged.
        txtUp_ValueChanged(sender, e)
    End Sub

    Private Sub PaperMargins_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Matches the stored width and height to a radio button, and any other pair selects
        ' Custom.
        If txtWidth.Value = 148 AndAlso txtHeight.Value = 210 Then
            rbA5Portrait.Checked = True
        ElseIf txtWidth.Value = 210 AndAlso txtHeight.Value = 148 Then
            rbA5Landscape.Checked = True
        ElseIf txtWidth.Value = 210 AndAlso txtHeight.Value = 297 Then
            rbA4Portrait.Checked = True
        ElseIf txtWidth.Value = 297 AndAlso txtHeight.Value = 210 Then
            rbA4Landscape.Checked = True
        ElseIf txtWidth.Value = 297 AndAlso txtHeight.Value = 420 Then
            rbA3Portrait.Checked = True
        Else
            rbCustom.Checked = True
        End If
    End Sub

    Private Sub btnBackgroundColor_Click(sender As System.Object, e As System.EventArgs) Handles btnBackgroundColor.Click, btnEvenColor.Click
        ' Both colour buttons share this handler, and the dialog opens on the colour of the
        ' clicked button.
        ColorSelect.Color = sender.BackColor
        ' Uses the English layout while the dialog is open and switches back to Farsi afterwards.
        Language.Keyboard = Language.Keyboards.English
        ' Only OK takes the colour: under Mono, ColorSelect.Color changes as soon as a colour is
        ' clicked, Cancel included.
        Dim result As DialogResult = ColorSelect.ShowDialog(Me)
        Language.Keyboard = Language.Keyboards.Farsi
        If result = DialogResult.OK Then sender.BackColor = ColorSelect.Color
    End Sub
End Class
