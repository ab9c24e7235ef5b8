<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LedgerSelectFactorType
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnFactor = New System.Windows.Forms.Button()
        Me.btnStandard = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(296, 40)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "دفتر روزنامه به كدام شكل نمایش داده شود؟"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnFactor
        '
        Me.btnFactor.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.btnFactor.Location = New System.Drawing.Point(168, 60)
        Me.btnFactor.Name = "btnFactor"
        Me.btnFactor.Size = New System.Drawing.Size(140, 30)
        Me.btnFactor.TabIndex = 1
        Me.btnFactor.Text = "با شماره فاکتور"
        '
        'btnStandard
        '
        Me.btnStandard.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btnStandard.Location = New System.Drawing.Point(12, 60)
        Me.btnStandard.Name = "btnStandard"
        Me.btnStandard.Size = New System.Drawing.Size(140, 30)
        Me.btnStandard.TabIndex = 2
        Me.btnStandard.Text = "استاندارد"
        '
        'LedgerSelectFactorType
        '
        Me.AcceptButton = Me.btnStandard
        Me.CancelButton = Me.btnStandard
        Me.ClientSize = New System.Drawing.Size(320, 102)
        Me.Controls.Add(Me.btnStandard)
        Me.Controls.Add(Me.btnFactor)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LedgerSelectFactorType"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "نوع دفتر روزنامه"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnFactor As System.Windows.Forms.Button
    Friend WithEvents btnStandard As System.Windows.Forms.Button
End Class
