<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Me.msMain = New System.Windows.Forms.MenuStrip()
        Me.miBooks = New System.Windows.Forms.ToolStripMenuItem()
        Me.miRootLedger = New System.Windows.Forms.ToolStripMenuItem()
        Me.miCommonLedger = New System.Windows.Forms.ToolStripMenuItem()
        Me.miDetailedLedger = New System.Windows.Forms.ToolStripMenuItem()
        Me.miDoubleDetailedLedger = New System.Windows.Forms.ToolStripMenuItem()
        Me.miJounalLedger = New System.Windows.Forms.ToolStripMenuItem()
        Me.miTools = New System.Windows.Forms.ToolStripMenuItem()
        Me.miDefineComputedAccount = New System.Windows.Forms.ToolStripMenuItem()
        Me.miPaperMargins = New System.Windows.Forms.ToolStripMenuItem()
        Me.msMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'msMain
        '
        Me.msMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miBooks, Me.miTools})
        Me.msMain.Location = New System.Drawing.Point(0, 0)
        Me.msMain.Name = "msMain"
        Me.msMain.Size = New System.Drawing.Size(1024, 24)
        Me.msMain.TabIndex = 0
        '
        'miBooks
        '
        Me.miBooks.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miRootLedger, Me.miCommonLedger, Me.miDetailedLedger, Me.miDoubleDetailedLedger, Me.miJounalLedger})
        Me.miBooks.Name = "miBooks"
        Me.miBooks.Text = "دفاتر"
        '
        'miRootLedger
        '
        Me.miRootLedger.Name = "miRootLedger"
        Me.miRootLedger.Text = "دفتر کل"
        '
        'miCommonLedger
        '
        Me.miCommonLedger.Name = "miCommonLedger"
        Me.miCommonLedger.Text = "دفتر معین"
        '
        'miDetailedLedger
        '
        Me.miDetailedLedger.Name = "miDetailedLedger"
        Me.miDetailedLedger.Text = "دفتر تفصیلی"
        '
        'miDoubleDetailedLedger
        '
        Me.miDoubleDetailedLedger.Name = "miDoubleDetailedLedger"
        Me.miDoubleDetailedLedger.Text = "دفتر تفصیلی در تفصیلی"
        '
        'miJounalLedger
        '
        Me.miJounalLedger.Name = "miJounalLedger"
        Me.miJounalLedger.Text = "دفتر روزنامه"
        '
        'miTools
        '
        Me.miTools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miDefineComputedAccount, Me.miPaperMargins})
        Me.miTools.Name = "miTools"
        Me.miTools.Text = "ابزار"
        '
        'miDefineComputedAccount
        '
        Me.miDefineComputedAccount.Name = "miDefineComputedAccount"
        Me.miDefineComputedAccount.Text = "تعریف حساب محاسباتی"
        '
        'miPaperMargins
        '
        Me.miPaperMargins.Name = "miPaperMargins"
        Me.miPaperMargins.Text = "حاشیه کاغذ"
        '
        'MainForm
        '
        Me.ClientSize = New System.Drawing.Size(1024, 700)
        Me.Controls.Add(Me.msMain)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.msMain
        Me.Name = "MainForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.Text = "حسابداری - دفاتر"
        Me.msMain.ResumeLayout(False)
        Me.msMain.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents msMain As System.Windows.Forms.MenuStrip
    Friend WithEvents miBooks As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miRootLedger As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miCommonLedger As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miDetailedLedger As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miDoubleDetailedLedger As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miJounalLedger As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miTools As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miDefineComputedAccount As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miPaperMargins As System.Windows.Forms.ToolStripMenuItem
End Class
