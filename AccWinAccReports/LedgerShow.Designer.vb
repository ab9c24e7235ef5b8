<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LedgerShow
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
        Me.components = New System.ComponentModel.Container()
        Me.dgvLedger = New System.Windows.Forms.DataGridView()
        Me.colNumber = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDescription = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDebit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colCredit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colBalance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colSide = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colFactor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmLedger = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.miGoodsInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnlFooter = New System.Windows.Forms.Panel()
        Me.lblSide = New System.Windows.Forms.Label()
        Me.lblBalance = New FenletorLib.AccRialLabel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblSumCredit = New FenletorLib.AccRialLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblSumDebit = New FenletorLib.AccRialLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.dgvLedger, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmLedger.SuspendLayout()
        Me.pnlFooter.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvLedger
        '
        Me.dgvLedger.AllowUserToAddRows = False
        Me.dgvLedger.AllowUserToDeleteRows = False
        Me.dgvLedger.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgvLedger.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colNumber, Me.colDate, Me.colDescription, Me.colDebit, Me.colCredit, Me.colBalance, Me.colSide, Me.colFactor})
        Me.dgvLedger.ContextMenuStrip = Me.cmLedger
        Me.dgvLedger.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvLedger.Location = New System.Drawing.Point(0, 0)
        Me.dgvLedger.MultiSelect = False
        Me.dgvLedger.Name = "dgvLedger"
        Me.dgvLedger.ReadOnly = True
        Me.dgvLedger.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.dgvLedger.RowHeadersVisible = False
        Me.dgvLedger.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvLedger.Size = New System.Drawing.Size(784, 421)
        Me.dgvLedger.TabIndex = 0
        '
        'colNumber
        '
        Me.colNumber.HeaderText = "شماره سند"
        Me.colNumber.Name = "colNumber"
        Me.colNumber.Width = 70
        '
        'colDate
        '
        Me.colDate.HeaderText = "تاریخ"
        Me.colDate.Name = "colDate"
        Me.colDate.Width = 80
        '
        'colDescription
        '
        Me.colDescription.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.colDescription.HeaderText = "شرح"
        Me.colDescription.Name = "colDescription"
        '
        'colDebit
        '
        Me.colDebit.DefaultCellStyle.Format = "#,0.##;-#,0.##;''"
        Me.colDebit.HeaderText = "بدهکار"
        Me.colDebit.Name = "colDebit"
        '
        'colCredit
        '
        Me.colCredit.DefaultCellStyle.Format = "#,0.##;-#,0.##;''"
        Me.colCredit.HeaderText = "بستانکار"
        Me.colCredit.Name = "colCredit"
        '
        'colBalance
        '
        Me.colBalance.DefaultCellStyle.Format = "#,0.##"
        Me.colBalance.HeaderText = "مانده"
        Me.colBalance.Name = "colBalance"
        '
        'colSide
        '
        Me.colSide.HeaderText = "تشخیص"
        Me.colSide.Name = "colSide"
        Me.colSide.Width = 65
        '
        'colFactor
        '
        Me.colFactor.HeaderText = "شماره فاکتور"
        Me.colFactor.Name = "colFactor"
        Me.colFactor.Visible = False
        Me.colFactor.Width = 75
        '
        'cmLedger
        '
        Me.cmLedger.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miGoodsInfo})
        Me.cmLedger.Name = "cmLedger"
        Me.cmLedger.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmLedger.Size = New System.Drawing.Size(150, 26)
        '
        'miGoodsInfo
        '
        Me.miGoodsInfo.Name = "miGoodsInfo"
        Me.miGoodsInfo.Size = New System.Drawing.Size(149, 22)
        Me.miGoodsInfo.Text = "مشخصات کالا"
        '
        'pnlFooter
        '
        Me.pnlFooter.Controls.Add(Me.lblSide)
        Me.pnlFooter.Controls.Add(Me.lblBalance)
        Me.pnlFooter.Controls.Add(Me.Label3)
        Me.pnlFooter.Controls.Add(Me.lblSumCredit)
        Me.pnlFooter.Controls.Add(Me.Label2)
        Me.pnlFooter.Controls.Add(Me.lblSumDebit)
        Me.pnlFooter.Controls.Add(Me.Label1)
        Me.pnlFooter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlFooter.Location = New System.Drawing.Point(0, 421)
        Me.pnlFooter.Name = "pnlFooter"
        Me.pnlFooter.Size = New System.Drawing.Size(784, 40)
        Me.pnlFooter.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(684, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 20)
        Me.Label1.Text = "جمع بدهکار:"
        '
        'lblSumDebit
        '
        Me.lblSumDebit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSumDebit.Location = New System.Drawing.Point(564, 8)
        Me.lblSumDebit.Name = "lblSumDebit"
        Me.lblSumDebit.Size = New System.Drawing.Size(115, 24)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(454, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 20)
        Me.Label2.Text = "جمع بستانکار:"
        '
        'lblSumCredit
        '
        Me.lblSumCredit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSumCredit.Location = New System.Drawing.Point(334, 8)
        Me.lblSumCredit.Name = "lblSumCredit"
        Me.lblSumCredit.Size = New System.Drawing.Size(115, 24)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(244, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 20)
        Me.Label3.Text = "مانده:"
        '
        'lblBalance
        '
        Me.lblBalance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBalance.Location = New System.Drawing.Point(124, 8)
        Me.lblBalance.Name = "lblBalance"
        Me.lblBalance.Size = New System.Drawing.Size(115, 24)
        '
        'lblSide
        '
        Me.lblSide.Location = New System.Drawing.Point(24, 10)
        Me.lblSide.Name = "lblSide"
        Me.lblSide.Size = New System.Drawing.Size(95, 20)
        Me.lblSide.Text = "-"
        '
        'LedgerShow
        '
        Me.ClientSize = New System.Drawing.Size(784, 461)
        Me.Controls.Add(Me.dgvLedger)
        Me.Controls.Add(Me.pnlFooter)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Name = "LedgerShow"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.Text = "دفتر"
        CType(Me.dgvLedger, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmLedger.ResumeLayout(False)
        Me.pnlFooter.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgvLedger As System.Windows.Forms.DataGridView
    Friend WithEvents colNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDescription As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDebit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colCredit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colBalance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSide As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colFactor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmLedger As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents miGoodsInfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pnlFooter As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblSumDebit As FenletorLib.AccRialLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblSumCredit As FenletorLib.AccRialLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblBalance As FenletorLib.AccRialLabel
    Friend WithEvents lblSide As System.Windows.Forms.Label
End Class
