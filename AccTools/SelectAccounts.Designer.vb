<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SelectAccounts
    Inherits AccWin.AccTools.BaseForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ac1 = New AccWin.AccTools.AccAccountFull()
        Me.ac2 = New AccWin.AccTools.AccAccountFull()
        Me.ac3 = New AccWin.AccTools.AccAccountFull()
        Me.ac4 = New AccWin.AccTools.AccAccountFull()
        Me.ac5 = New AccWin.AccTools.AccAccountFull()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ac1
        '
        Me.ac1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ac1.Location = New System.Drawing.Point(5, 5)
        Me.ac1.Name = "ac1"
        Me.ac1.Size = New System.Drawing.Size(490, 27)
        Me.ac1.TabIndex = 0
        '
        'ac2
        '
        Me.ac2.Dock = System.Windows.Forms.DockStyle.Top
        Me.ac2.Location = New System.Drawing.Point(5, 32)
        Me.ac2.Name = "ac2"
        Me.ac2.Size = New System.Drawing.Size(490, 27)
        Me.ac2.TabIndex = 1
        '
        'ac3
        '
        Me.ac3.Dock = System.Windows.Forms.DockStyle.Top
        Me.ac3.Location = New System.Drawing.Point(5, 59)
        Me.ac3.Name = "ac3"
        Me.ac3.Size = New System.Drawing.Size(490, 27)
        Me.ac3.TabIndex = 2
        '
        'ac4
        '
        Me.ac4.Dock = System.Windows.Forms.DockStyle.Top
        Me.ac4.Location = New System.Drawing.Point(5, 86)
        Me.ac4.Name = "ac4"
        Me.ac4.Size = New System.Drawing.Size(490, 27)
        Me.ac4.TabIndex = 3
        '
        'ac5
        '
        Me.ac5.Dock = System.Windows.Forms.DockStyle.Top
        Me.ac5.Location = New System.Drawing.Point(5, 113)
        Me.ac5.Name = "ac5"
        Me.ac5.Size = New System.Drawing.Size(490, 27)
        Me.ac5.TabIndex = 4
        '
        'btnOk
        '
        Me.btnOk.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOk.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnOk.Location = New System.Drawing.Point(5, 155)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(490, 30)
        Me.btnOk.TabIndex = 5
        Me.btnOk.Text = "&تایید"
        '
        'SelectAccounts
        '
        Me.AcceptButton = Me.btnOk
        Me.ClientSize = New System.Drawing.Size(500, 190)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.ac5)
        Me.Controls.Add(Me.ac4)
        Me.Controls.Add(Me.ac3)
        Me.Controls.Add(Me.ac2)
        Me.Controls.Add(Me.ac1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SelectAccounts"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "انتخاب حساب"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ac1 As AccWin.AccTools.AccAccountFull
    Friend WithEvents ac2 As AccWin.AccTools.AccAccountFull
    Friend WithEvents ac3 As AccWin.AccTools.AccAccountFull
    Friend WithEvents ac4 As AccWin.AccTools.AccAccountFull
    Friend WithEvents ac5 As AccWin.AccTools.AccAccountFull
    Friend WithEvents btnOk As System.Windows.Forms.Button
End Class
