' Stands in for PrinterOptions of the maker's FenletorTools library (no registry serves it): the dialog's layout.

Namespace FenletorTools
    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class PrinterOptions
        Inherits System.Windows.Forms.Form

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso components IsNot Nothing Then components.Dispose()
            MyBase.Dispose(disposing)
        End Sub

        Private components As System.ComponentModel.IContainer

        Public Sub New()
            InitializeComponent()
        End Sub

        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.gbPaper = New System.Windows.Forms.GroupBox()
            Me.rbPortrait = New System.Windows.Forms.RadioButton()
            Me.rbLandscape = New System.Windows.Forms.RadioButton()
            Me.rbA5 = New System.Windows.Forms.RadioButton()
            Me.gbOutput = New System.Windows.Forms.GroupBox()
            Me.rbPreview = New System.Windows.Forms.RadioButton()
            Me.rbPrintOn = New FenletorTools.azRadioButton()
            Me.gbPrintRegion = New System.Windows.Forms.GroupBox()
            Me.rbAllRows = New System.Windows.Forms.RadioButton()
            Me.rbSelectedRows = New System.Windows.Forms.RadioButton()
            Me.gbSortOn = New System.Windows.Forms.GroupBox()
            Me.rbSortDate = New System.Windows.Forms.RadioButton()
            Me.rbSortNumber = New System.Windows.Forms.RadioButton()
            Me.cbMultiLine = New System.Windows.Forms.CheckBox()
            Me.cbUseAlternate = New System.Windows.Forms.CheckBox()
            Me.lblNote = New System.Windows.Forms.Label()
            Me.btnOk = New System.Windows.Forms.Button()
            Me.btnCancel = New System.Windows.Forms.Button()
            Me.gbPaper.SuspendLayout()
            Me.gbOutput.SuspendLayout()
            Me.gbPrintRegion.SuspendLayout()
            Me.gbSortOn.SuspendLayout()
            Me.SuspendLayout()
            '
            'gbPaper
            '
            Me.gbPaper.Controls.Add(Me.rbPortrait)
            Me.gbPaper.Controls.Add(Me.rbLandscape)
            Me.gbPaper.Controls.Add(Me.rbA5)
            Me.gbPaper.Location = New System.Drawing.Point(225, 8)
            Me.gbPaper.Name = "gbPaper"
            Me.gbPaper.Size = New System.Drawing.Size(205, 104)
            Me.gbPaper.TabIndex = 0
            Me.gbPaper.TabStop = False
            Me.gbPaper.Text = "كاغذ"
            '
            'rbPortrait
            '
            Me.rbPortrait.Checked = True
            Me.rbPortrait.Location = New System.Drawing.Point(10, 20)
            Me.rbPortrait.Name = "rbPortrait"
            Me.rbPortrait.Size = New System.Drawing.Size(185, 24)
            Me.rbPortrait.TabIndex = 0
            Me.rbPortrait.TabStop = True
            Me.rbPortrait.Text = "A4 عمودی"
            '
            'rbLandscape
            '
            Me.rbLandscape.Location = New System.Drawing.Point(10, 46)
            Me.rbLandscape.Name = "rbLandscape"
            Me.rbLandscape.Size = New System.Drawing.Size(185, 24)
            Me.rbLandscape.TabIndex = 1
            Me.rbLandscape.Text = "A4 افقی"
            '
            'rbA5
            '
            Me.rbA5.Location = New System.Drawing.Point(10, 72)
            Me.rbA5.Name = "rbA5"
            Me.rbA5.Size = New System.Drawing.Size(185, 24)
            Me.rbA5.TabIndex = 2
            Me.rbA5.Text = "A5"
            '
            'gbOutput
            '
            Me.gbOutput.Controls.Add(Me.rbPreview)
            Me.gbOutput.Controls.Add(Me.rbPrintOn)
            Me.gbOutput.Location = New System.Drawing.Point(10, 8)
            Me.gbOutput.Name = "gbOutput"
            Me.gbOutput.Size = New System.Drawing.Size(205, 104)
            Me.gbOutput.TabIndex = 1
            Me.gbOutput.TabStop = False
            Me.gbOutput.Text = "خروجی"
            '
            'rbPreview
            '
            Me.rbPreview.Checked = True
            Me.rbPreview.Location = New System.Drawing.Point(10, 20)
            Me.rbPreview.Name = "rbPreview"
            Me.rbPreview.Size = New System.Drawing.Size(185, 24)
            Me.rbPreview.TabIndex = 0
            Me.rbPreview.TabStop = True
            Me.rbPreview.Text = "پیش‌نمایش"
            '
            'rbPrintOn
            '
            Me.rbPrintOn.Location = New System.Drawing.Point(10, 46)
            Me.rbPrintOn.Name = "rbPrintOn"
            Me.rbPrintOn.Size = New System.Drawing.Size(185, 24)
            Me.rbPrintOn.TabIndex = 1
            Me.rbPrintOn.Text = "چاپ روی چاپگر"
            '
            'gbPrintRegion
            '
            Me.gbPrintRegion.Controls.Add(Me.rbAllRows)
            Me.gbPrintRegion.Controls.Add(Me.rbSelectedRows)
            Me.gbPrintRegion.Location = New System.Drawing.Point(225, 116)
            Me.gbPrintRegion.Name = "gbPrintRegion"
            Me.gbPrintRegion.Size = New System.Drawing.Size(205, 78)
            Me.gbPrintRegion.TabIndex = 2
            Me.gbPrintRegion.TabStop = False
            Me.gbPrintRegion.Text = "محدوده چاپ"
            '
            'rbAllRows
            '
            Me.rbAllRows.Checked = True
            Me.rbAllRows.Location = New System.Drawing.Point(10, 20)
            Me.rbAllRows.Name = "rbAllRows"
            Me.rbAllRows.Size = New System.Drawing.Size(185, 24)
            Me.rbAllRows.TabIndex = 0
            Me.rbAllRows.TabStop = True
            Me.rbAllRows.Text = "همه ردیف‌ها"
            '
            'rbSelectedRows
            '
            Me.rbSelectedRows.Location = New System.Drawing.Point(10, 46)
            Me.rbSelectedRows.Name = "rbSelectedRows"
            Me.rbSelectedRows.Size = New System.Drawing.Size(185, 24)
            Me.rbSelectedRows.TabIndex = 1
            Me.rbSelectedRows.Text = "ردیف‌های انتخاب شده"
            '
            'gbSortOn
            '
            Me.gbSortOn.Controls.Add(Me.rbSortDate)
            Me.gbSortOn.Controls.Add(Me.rbSortNumber)
            Me.gbSortOn.Location = New System.Drawing.Point(10, 116)
            Me.gbSortOn.Name = "gbSortOn"
            Me.gbSortOn.Size = New System.Drawing.Size(205, 78)
            Me.gbSortOn.TabIndex = 3
            Me.gbSortOn.TabStop = False
            Me.gbSortOn.Text = "مرتب‌سازی بر اساس"
            '
            'rbSortDate
            '
            Me.rbSortDate.Checked = True
            Me.rbSortDate.Location = New System.Drawing.Point(10, 20)
            Me.rbSortDate.Name = "rbSortDate"
            Me.rbSortDate.Size = New System.Drawing.Size(185, 24)
            Me.rbSortDate.TabIndex = 0
            Me.rbSortDate.TabStop = True
            Me.rbSortDate.Text = "تاریخ"
            '
            'rbSortNumber
            '
            Me.rbSortNumber.Location = New System.Drawing.Point(10, 46)
            Me.rbSortNumber.Name = "rbSortNumber"
            Me.rbSortNumber.Size = New System.Drawing.Size(185, 24)
            Me.rbSortNumber.TabIndex = 1
            Me.rbSortNumber.Text = "شماره سند"
            '
            'cbMultiLine
            '
            Me.cbMultiLine.Checked = True
            Me.cbMultiLine.CheckState = System.Windows.Forms.CheckState.Checked
            Me.cbMultiLine.Enabled = False
            Me.cbMultiLine.Location = New System.Drawing.Point(10, 200)
            Me.cbMultiLine.Name = "cbMultiLine"
            Me.cbMultiLine.Size = New System.Drawing.Size(420, 24)
            Me.cbMultiLine.TabIndex = 4
            Me.cbMultiLine.Text = "سطرهای چند خطی"
            '
            'cbUseAlternate
            '
            Me.cbUseAlternate.Checked = True
            Me.cbUseAlternate.CheckState = System.Windows.Forms.CheckState.Checked
            Me.cbUseAlternate.Enabled = False
            Me.cbUseAlternate.Location = New System.Drawing.Point(10, 226)
            Me.cbUseAlternate.Name = "cbUseAlternate"
            Me.cbUseAlternate.Size = New System.Drawing.Size(420, 24)
            Me.cbUseAlternate.TabIndex = 5
            Me.cbUseAlternate.Text = "استفاده از زمینه متفاوت برای سطرهای زوج و فرد"
            '
            'lblNote
            '
            Me.lblNote.ForeColor = System.Drawing.Color.Maroon
            Me.lblNote.Location = New System.Drawing.Point(10, 254)
            Me.lblNote.Name = "lblNote"
            Me.lblNote.Size = New System.Drawing.Size(420, 50)
            Me.lblNote.TabIndex = 6
            '
            'btnOk
            '
            Me.btnOk.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.btnOk.Location = New System.Drawing.Point(350, 310)
            Me.btnOk.Name = "btnOk"
            Me.btnOk.Size = New System.Drawing.Size(80, 28)
            Me.btnOk.TabIndex = 7
            Me.btnOk.Text = "تایید"
            '
            'btnCancel
            '
            Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
            Me.btnCancel.Location = New System.Drawing.Point(262, 310)
            Me.btnCancel.Name = "btnCancel"
            Me.btnCancel.Size = New System.Drawing.Size(80, 28)
            Me.btnCancel.TabIndex = 8
            Me.btnCancel.Text = "انصراف"
            '
            'PrinterOptions
            '
            Me.AcceptButton = Me.btnOk
            Me.CancelButton = Me.btnCancel
            Me.ClientSize = New System.Drawing.Size(440, 348)
            Me.Controls.Add(Me.gbPaper)
            Me.Controls.Add(Me.gbOutput)
            Me.Controls.Add(Me.gbPrintRegion)
            Me.Controls.Add(Me.gbSortOn)
            Me.Controls.Add(Me.cbMultiLine)
            Me.Controls.Add(Me.cbUseAlternate)
            Me.Controls.Add(Me.lblNote)
            Me.Controls.Add(Me.btnOk)
            Me.Controls.Add(Me.btnCancel)
            Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
            Me.MaximizeBox = False
            Me.MinimizeBox = False
            Me.Name = "PrinterOptions"
            Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            Me.ShowInTaskbar = False
            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
            Me.Text = "تنظیمات چاپ"
            Me.gbPaper.ResumeLayout(False)
            Me.gbOutput.ResumeLayout(False)
            Me.gbPrintRegion.ResumeLayout(False)
            Me.gbSortOn.ResumeLayout(False)
            Me.ResumeLayout(False)

        End Sub
        Friend WithEvents gbPaper As System.Windows.Forms.GroupBox
        Friend WithEvents rbPortrait As System.Windows.Forms.RadioButton
        Friend WithEvents rbLandscape As System.Windows.Forms.RadioButton
        Friend WithEvents rbA5 As System.Windows.Forms.RadioButton
        Friend WithEvents gbOutput As System.Windows.Forms.GroupBox
        Public WithEvents rbPreview As System.Windows.Forms.RadioButton
        Public WithEvents rbPrintOn As FenletorTools.azRadioButton
        Public WithEvents gbPrintRegion As System.Windows.Forms.GroupBox
        Friend WithEvents rbAllRows As System.Windows.Forms.RadioButton
        Friend WithEvents rbSelectedRows As System.Windows.Forms.RadioButton
        Public WithEvents gbSortOn As System.Windows.Forms.GroupBox
        Friend WithEvents rbSortDate As System.Windows.Forms.RadioButton
        Friend WithEvents rbSortNumber As System.Windows.Forms.RadioButton
        Public WithEvents cbMultiLine As System.Windows.Forms.CheckBox
        Public WithEvents cbUseAlternate As System.Windows.Forms.CheckBox
        Friend WithEvents lblNote As System.Windows.Forms.Label
        Friend WithEvents btnOk As System.Windows.Forms.Button
        Friend WithEvents btnCancel As System.Windows.Forms.Button
    End Class
End Namespace
