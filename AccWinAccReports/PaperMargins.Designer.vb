<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PaperMargins
    Inherits AccTools.BaseForm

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
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1 = New AccTools.RTLPanel()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.pnlPaper = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtDown = New FenletorLib.azNumericUpDown()
        Me.txtLeft = New FenletorLib.azNumericUpDown()
        Me.txtUp = New FenletorLib.azNumericUpDown()
        Me.txtRight = New FenletorLib.azNumericUpDown()
        Me.RtlPanel1 = New AccTools.RTLPanel()
        Me.rbCustom = New System.Windows.Forms.RadioButton()
        Me.rbA3Portrait = New System.Windows.Forms.RadioButton()
        Me.rbA4Landscape = New System.Windows.Forms.RadioButton()
        Me.rbA4Portrait = New System.Windows.Forms.RadioButton()
        Me.rbA5Landscape = New System.Windows.Forms.RadioButton()
        Me.rbA5Portrait = New System.Windows.Forms.RadioButton()
        Me.RtlPanel2 = New AccTools.RTLPanel()
        Me.cbPrintCentury = New System.Windows.Forms.CheckBox()
        Me.txtDateSeparator = New System.Windows.Forms.TextBox()
        Me.txtWidth = New FenletorLib.azNumericUpDown()
        Me.txtHeight = New FenletorLib.azNumericUpDown()
        Me.RtlPanel3 = New AccTools.RTLPanel()
        Me.btnBackgroundColor = New System.Windows.Forms.Button()
        Me.cbPrintBackColor = New System.Windows.Forms.CheckBox()
        Me.ColorSelect = New System.Windows.Forms.ColorDialog()
        Me.RtlPanel4 = New AccTools.RTLPanel()
        Me.btnEvenColor = New System.Windows.Forms.Button()
        Me.cbEvenColor = New System.Windows.Forms.CheckBox()
        Me.RtlPanel5 = New AccTools.RTLPanel()
        Me.cbPrintFormat = New System.Windows.Forms.ComboBox()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.pnlPaper.SuspendLayout()
        CType(Me.txtDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RtlPanel1.SuspendLayout()
        Me.RtlPanel2.SuspendLayout()
        CType(Me.txtWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RtlPanel3.SuspendLayout()
        Me.RtlPanel4.SuspendLayout()
        Me.RtlPanel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label3
        '
        Label3.Dock = System.Windows.Forms.DockStyle.Right
        Label3.ForeColor = System.Drawing.Color.DarkBlue
        Label3.Location = New System.Drawing.Point(565, 0)
        Label3.Margin = New System.Windows.Forms.Padding(0)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(70, 30)
        Label3.TabIndex = 0
        Label3.Text = "نوع كاغذ:"
        Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Dock = System.Windows.Forms.DockStyle.Right
        Label4.Location = New System.Drawing.Point(569, 3)
        Label4.Margin = New System.Windows.Forms.Padding(3)
        Label4.Name = "Label4"
        Label4.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Label4.Size = New System.Drawing.Size(66, 28)
        Label4.TabIndex = 0
        Label4.Text = "اندازه كاغذ:"
        Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Dock = System.Windows.Forms.DockStyle.Right
        Label5.Location = New System.Drawing.Point(489, 3)
        Label5.Margin = New System.Windows.Forms.Padding(3)
        Label5.Name = "Label5"
        Label5.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Label5.Size = New System.Drawing.Size(21, 28)
        Label5.TabIndex = 2
        Label5.Text = "X"
        Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Dock = System.Windows.Forms.DockStyle.Right
        Label6.Location = New System.Drawing.Point(383, 3)
        Label6.Margin = New System.Windows.Forms.Padding(3)
        Label6.Name = "Label6"
        Label6.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Label6.Size = New System.Drawing.Size(47, 28)
        Label6.TabIndex = 4
        Label6.Text = "میلیمتر"
        Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Dock = System.Windows.Forms.DockStyle.Right
        Label7.Location = New System.Drawing.Point(250, 3)
        Label7.Margin = New System.Windows.Forms.Padding(3)
        Label7.Name = "Label7"
        Label7.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Label7.Size = New System.Drawing.Size(133, 28)
        Label7.TabIndex = 5
        Label7.Text = "|   متن جدا کننده تاریخ:"
        Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Dock = System.Windows.Forms.DockStyle.Right
        Label8.Location = New System.Drawing.Point(341, 1)
        Label8.Margin = New System.Windows.Forms.Padding(3)
        Label8.Name = "Label8"
        Label8.Padding = New System.Windows.Forms.Padding(14, 3, 70, 3)
        Label8.Size = New System.Drawing.Size(285, 30)
        Label8.TabIndex = 0
        Label8.Text = "چارچوب اصلی مورد استفاده برای چاپ:"
        Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(309, 181)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 24)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "حاشیه‌ها: (به میلیمتر)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Moccasin
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.btnOk)
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 574)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(20, 3, 20, 3)
        Me.Panel1.Size = New System.Drawing.Size(635, 39)
        Me.Panel1.TabIndex = 11
        '
        'btnOk
        '
        Me.btnOk.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOk.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnOk.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnOk.Location = New System.Drawing.Point(531, 3)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(80, 29)
        Me.btnOk.TabIndex = 0
        Me.btnOk.Text = "&تایید"
        Me.btnOk.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnCancel.Location = New System.Drawing.Point(20, 3)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 29)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "ا&نصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'pnlPaper
        '
        Me.pnlPaper.BackColor = System.Drawing.Color.DarkGray
        Me.pnlPaper.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlPaper.Controls.Add(Me.Label1)
        Me.pnlPaper.Location = New System.Drawing.Point(91, 178)
        Me.pnlPaper.Name = "pnlPaper"
        Me.pnlPaper.Padding = New System.Windows.Forms.Padding(20, 25, 20, 25)
        Me.pnlPaper.Size = New System.Drawing.Size(210, 374)
        Me.pnlPaper.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("B Titr", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.Location = New System.Drawing.Point(20, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(166, 320)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "ناحیه" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "باقی مانده" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "جهت چاپ"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDown
        '
        Me.txtDown.Location = New System.Drawing.Point(35, 521)
        Me.txtDown.Minimum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.txtDown.Name = "txtDown"
        Me.txtDown.Size = New System.Drawing.Size(50, 31)
        Me.txtDown.TabIndex = 10
        Me.txtDown.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'txtLeft
        '
        Me.txtLeft.Location = New System.Drawing.Point(40, 348)
        Me.txtLeft.Minimum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.txtLeft.Name = "txtLeft"
        Me.txtLeft.Size = New System.Drawing.Size(50, 31)
        Me.txtLeft.TabIndex = 9
        Me.txtLeft.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'txtUp
        '
        Me.txtUp.Location = New System.Drawing.Point(40, 178)
        Me.txtUp.Minimum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.txtUp.Name = "txtUp"
        Me.txtUp.Size = New System.Drawing.Size(50, 31)
        Me.txtUp.TabIndex = 7
        Me.txtUp.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'txtRight
        '
        Me.txtRight.Location = New System.Drawing.Point(299, 348)
        Me.txtRight.Minimum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.txtRight.Name = "txtRight"
        Me.txtRight.Size = New System.Drawing.Size(50, 31)
        Me.txtRight.TabIndex = 8
        Me.txtRight.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'RtlPanel1
        '
        Me.RtlPanel1.BackColor = System.Drawing.Color.Transparent
        Me.RtlPanel1.Controls.Add(Me.rbCustom)
        Me.RtlPanel1.Controls.Add(Me.rbA3Portrait)
        Me.RtlPanel1.Controls.Add(Me.rbA4Landscape)
        Me.RtlPanel1.Controls.Add(Me.rbA4Portrait)
        Me.RtlPanel1.Controls.Add(Me.rbA5Landscape)
        Me.RtlPanel1.Controls.Add(Me.rbA5Portrait)
        Me.RtlPanel1.Controls.Add(Label3)
        Me.RtlPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.RtlPanel1.Location = New System.Drawing.Point(0, 0)
        Me.RtlPanel1.Name = "RtlPanel1"
        Me.RtlPanel1.Size = New System.Drawing.Size(635, 30)
        Me.RtlPanel1.TabIndex = 0
        '
        'rbCustom
        '
        Me.rbCustom.AutoSize = True
        Me.rbCustom.Dock = System.Windows.Forms.DockStyle.Right
        Me.rbCustom.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.rbCustom.Location = New System.Drawing.Point(59, 0)
        Me.rbCustom.Name = "rbCustom"
        Me.rbCustom.Size = New System.Drawing.Size(65, 30)
        Me.rbCustom.TabIndex = 6
        Me.rbCustom.Text = "دلخواه"
        Me.rbCustom.UseVisualStyleBackColor = True
        '
        'rbA3Portrait
        '
        Me.rbA3Portrait.AutoSize = True
        Me.rbA3Portrait.Dock = System.Windows.Forms.DockStyle.Right
        Me.rbA3Portrait.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.rbA3Portrait.Location = New System.Drawing.Point(124, 0)
        Me.rbA3Portrait.Name = "rbA3Portrait"
        Me.rbA3Portrait.Size = New System.Drawing.Size(93, 30)
        Me.rbA3Portrait.TabIndex = 5
        Me.rbA3Portrait.Text = "A3 عمودی"
        Me.rbA3Portrait.UseVisualStyleBackColor = True
        '
        'rbA4Landscape
        '
        Me.rbA4Landscape.AutoSize = True
        Me.rbA4Landscape.Dock = System.Windows.Forms.DockStyle.Right
        Me.rbA4Landscape.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.rbA4Landscape.Location = New System.Drawing.Point(217, 0)
        Me.rbA4Landscape.Name = "rbA4Landscape"
        Me.rbA4Landscape.Size = New System.Drawing.Size(81, 30)
        Me.rbA4Landscape.TabIndex = 4
        Me.rbA4Landscape.Text = "A4 افقی"
        Me.rbA4Landscape.UseVisualStyleBackColor = True
        '
        'rbA4Portrait
        '
        Me.rbA4Portrait.AutoSize = True
        Me.rbA4Portrait.Checked = True
        Me.rbA4Portrait.Dock = System.Windows.Forms.DockStyle.Right
        Me.rbA4Portrait.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.rbA4Portrait.Location = New System.Drawing.Point(298, 0)
        Me.rbA4Portrait.Name = "rbA4Portrait"
        Me.rbA4Portrait.Size = New System.Drawing.Size(93, 30)
        Me.rbA4Portrait.TabIndex = 3
        Me.rbA4Portrait.TabStop = True
        Me.rbA4Portrait.Text = "A4 عمودی"
        Me.rbA4Portrait.UseVisualStyleBackColor = True
        '
        'rbA5Landscape
        '
        Me.rbA5Landscape.AutoSize = True
        Me.rbA5Landscape.Dock = System.Windows.Forms.DockStyle.Right
        Me.rbA5Landscape.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.rbA5Landscape.Location = New System.Drawing.Point(391, 0)
        Me.rbA5Landscape.Name = "rbA5Landscape"
        Me.rbA5Landscape.Size = New System.Drawing.Size(81, 30)
        Me.rbA5Landscape.TabIndex = 2
        Me.rbA5Landscape.Text = "A5 افقی"
        Me.rbA5Landscape.UseVisualStyleBackColor = True
        '
        'rbA5Portrait
        '
        Me.rbA5Portrait.AutoSize = True
        Me.rbA5Portrait.Dock = System.Windows.Forms.DockStyle.Right
        Me.rbA5Portrait.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.rbA5Portrait.Location = New System.Drawing.Point(472, 0)
        Me.rbA5Portrait.Name = "rbA5Portrait"
        Me.rbA5Portrait.Size = New System.Drawing.Size(93, 30)
        Me.rbA5Portrait.TabIndex = 1
        Me.rbA5Portrait.Text = "A5 عمودی"
        Me.rbA5Portrait.UseVisualStyleBackColor = True
        '
        'RtlPanel2
        '
        Me.RtlPanel2.BackColor = System.Drawing.Color.Transparent
        Me.RtlPanel2.Controls.Add(Me.cbPrintCentury)
        Me.RtlPanel2.Controls.Add(Me.txtDateSeparator)
        Me.RtlPanel2.Controls.Add(Label7)
        Me.RtlPanel2.Controls.Add(Label6)
        Me.RtlPanel2.Controls.Add(Me.txtWidth)
        Me.RtlPanel2.Controls.Add(Label5)
        Me.RtlPanel2.Controls.Add(Me.txtHeight)
        Me.RtlPanel2.Controls.Add(Label4)
        Me.RtlPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.RtlPanel2.Location = New System.Drawing.Point(0, 30)
        Me.RtlPanel2.Name = "RtlPanel2"
        Me.RtlPanel2.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.RtlPanel2.Size = New System.Drawing.Size(635, 36)
        Me.RtlPanel2.TabIndex = 1
        '
        'cbPrintCentury
        '
        Me.cbPrintCentury.AutoSize = True
        Me.cbPrintCentury.Checked = True
        Me.cbPrintCentury.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbPrintCentury.Dock = System.Windows.Forms.DockStyle.Right
        Me.cbPrintCentury.Location = New System.Drawing.Point(20, 3)
        Me.cbPrintCentury.Name = "cbPrintCentury"
        Me.cbPrintCentury.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.cbPrintCentury.Size = New System.Drawing.Size(139, 33)
        Me.cbPrintCentury.TabIndex = 7
        Me.cbPrintCentury.Text = "چاپ قرن برای تاریخ"
        Me.cbPrintCentury.UseVisualStyleBackColor = True
        '
        'txtDateSeparator
        '
        Me.txtDateSeparator.Dock = System.Windows.Forms.DockStyle.Right
        Me.txtDateSeparator.Location = New System.Drawing.Point(159, 3)
        Me.txtDateSeparator.MaxLength = 10
        Me.txtDateSeparator.Name = "txtDateSeparator"
        Me.txtDateSeparator.Size = New System.Drawing.Size(91, 31)
        Me.txtDateSeparator.TabIndex = 6
        Me.txtDateSeparator.Text = "/"
        '
        'txtWidth
        '
        Me.txtWidth.Dock = System.Windows.Forms.DockStyle.Right
        Me.txtWidth.Enabled = False
        Me.txtWidth.Location = New System.Drawing.Point(430, 3)
        Me.txtWidth.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.txtWidth.Name = "txtWidth"
        Me.txtWidth.Size = New System.Drawing.Size(59, 31)
        Me.txtWidth.TabIndex = 3
        Me.txtWidth.Value = New Decimal(New Integer() {210, 0, 0, 0})
        '
        'txtHeight
        '
        Me.txtHeight.Dock = System.Windows.Forms.DockStyle.Right
        Me.txtHeight.Enabled = False
        Me.txtHeight.Location = New System.Drawing.Point(510, 3)
        Me.txtHeight.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.txtHeight.Name = "txtHeight"
        Me.txtHeight.Size = New System.Drawing.Size(59, 31)
        Me.txtHeight.TabIndex = 1
        Me.txtHeight.Value = New Decimal(New Integer() {297, 0, 0, 0})
        '
        'RtlPanel3
        '
        Me.RtlPanel3.BackColor = System.Drawing.Color.Transparent
        Me.RtlPanel3.Controls.Add(Me.btnBackgroundColor)
        Me.RtlPanel3.Controls.Add(Me.cbPrintBackColor)
        Me.RtlPanel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.RtlPanel3.Location = New System.Drawing.Point(0, 66)
        Me.RtlPanel3.Name = "RtlPanel3"
        Me.RtlPanel3.Padding = New System.Windows.Forms.Padding(5, 1, 9, 1)
        Me.RtlPanel3.Size = New System.Drawing.Size(635, 35)
        Me.RtlPanel3.TabIndex = 2
        '
        'btnBackgroundColor
        '
        Me.btnBackgroundColor.BackColor = System.Drawing.Color.AliceBlue
        Me.btnBackgroundColor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBackgroundColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBackgroundColor.Location = New System.Drawing.Point(5, 1)
        Me.btnBackgroundColor.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btnBackgroundColor.Name = "btnBackgroundColor"
        Me.btnBackgroundColor.Size = New System.Drawing.Size(336, 33)
        Me.btnBackgroundColor.TabIndex = 1
        Me.btnBackgroundColor.Text = "مشخصات خریدار (برای تغییر رنگ،‌کلیک کنید)"
        Me.btnBackgroundColor.UseVisualStyleBackColor = False
        '
        'cbPrintBackColor
        '
        Me.cbPrintBackColor.AutoSize = True
        Me.cbPrintBackColor.Dock = System.Windows.Forms.DockStyle.Right
        Me.cbPrintBackColor.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cbPrintBackColor.Location = New System.Drawing.Point(341, 1)
        Me.cbPrintBackColor.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cbPrintBackColor.Name = "cbPrintBackColor"
        Me.cbPrintBackColor.Size = New System.Drawing.Size(285, 33)
        Me.cbPrintBackColor.TabIndex = 0
        Me.cbPrintBackColor.TabStop = False
        Me.cbPrintBackColor.Text = "عناوین قسمت‌ها و ردیف با زمینه رنگی چاپ شوند."
        '
        'ColorSelect
        '
        Me.ColorSelect.AnyColor = True
        Me.ColorSelect.FullOpen = True
        '
        'RtlPanel4
        '
        Me.RtlPanel4.BackColor = System.Drawing.Color.Transparent
        Me.RtlPanel4.Controls.Add(Me.btnEvenColor)
        Me.RtlPanel4.Controls.Add(Me.cbEvenColor)
        Me.RtlPanel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.RtlPanel4.Location = New System.Drawing.Point(0, 101)
        Me.RtlPanel4.Name = "RtlPanel4"
        Me.RtlPanel4.Padding = New System.Windows.Forms.Padding(5, 1, 9, 1)
        Me.RtlPanel4.Size = New System.Drawing.Size(635, 35)
        Me.RtlPanel4.TabIndex = 3
        '
        'btnEvenColor
        '
        Me.btnEvenColor.BackColor = System.Drawing.Color.Lavender
        Me.btnEvenColor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnEvenColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEvenColor.Location = New System.Drawing.Point(5, 1)
        Me.btnEvenColor.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btnEvenColor.Name = "btnEvenColor"
        Me.btnEvenColor.Size = New System.Drawing.Size(336, 33)
        Me.btnEvenColor.TabIndex = 1
        Me.btnEvenColor.Text = "شرح کالا و مشخصات (برای تغییر رنگ،‌کلیک کنید)"
        Me.btnEvenColor.UseVisualStyleBackColor = False
        '
        'cbEvenColor
        '
        Me.cbEvenColor.AutoSize = True
        Me.cbEvenColor.Dock = System.Windows.Forms.DockStyle.Right
        Me.cbEvenColor.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cbEvenColor.Location = New System.Drawing.Point(341, 1)
        Me.cbEvenColor.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cbEvenColor.Name = "cbEvenColor"
        Me.cbEvenColor.Padding = New System.Windows.Forms.Padding(0, 0, 7, 0)
        Me.cbEvenColor.Size = New System.Drawing.Size(285, 33)
        Me.cbEvenColor.TabIndex = 0
        Me.cbEvenColor.TabStop = False
        Me.cbEvenColor.Text = " بندهای ردیف‌های زوج با زمینه رنگی چاپ شوند."
        '
        'RtlPanel5
        '
        Me.RtlPanel5.BackColor = System.Drawing.Color.Transparent
        Me.RtlPanel5.Controls.Add(Me.cbPrintFormat)
        Me.RtlPanel5.Controls.Add(Label8)
        Me.RtlPanel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.RtlPanel5.Location = New System.Drawing.Point(0, 136)
        Me.RtlPanel5.Name = "RtlPanel5"
        Me.RtlPanel5.Padding = New System.Windows.Forms.Padding(5, 1, 9, 2)
        Me.RtlPanel5.Size = New System.Drawing.Size(635, 35)
        Me.RtlPanel5.TabIndex = 4
        '
        'cbPrintFormat
        '
        Me.cbPrintFormat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbPrintFormat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbPrintFormat.FormattingEnabled = True
        Me.cbPrintFormat.Items.AddRange(New Object() {"طبق تنظیمات فروش", "معمولی با خط كشي", "معمولی بدون خط كشي", "ارزش افزوده با خط كشي", "ارزش افزوده بدون خط كشي", "معمولی بدون خط كشي با ردیف", "ارزش افزوده بدون خط كشي با ردیف"})
        Me.cbPrintFormat.Location = New System.Drawing.Point(5, 1)
        Me.cbPrintFormat.Margin = New System.Windows.Forms.Padding(2)
        Me.cbPrintFormat.Name = "cbPrintFormat"
        Me.cbPrintFormat.Size = New System.Drawing.Size(336, 32)
        Me.cbPrintFormat.TabIndex = 1
        '
        'PaperMargins
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Cornsilk
        Me.ClientSize = New System.Drawing.Size(635, 613)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.RtlPanel5)
        Me.Controls.Add(Me.RtlPanel4)
        Me.Controls.Add(Me.txtUp)
        Me.Controls.Add(Me.txtDown)
        Me.Controls.Add(Me.txtRight)
        Me.Controls.Add(Me.txtLeft)
        Me.Controls.Add(Me.pnlPaper)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.RtlPanel3)
        Me.Controls.Add(Me.RtlPanel2)
        Me.Controls.Add(Me.RtlPanel1)
        Me.Font = New System.Drawing.Font("B Nazanin", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PaperMargins"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "تعیین اندازه و حاشیه كاغذ"
        Me.Panel1.ResumeLayout(False)
        Me.pnlPaper.ResumeLayout(False)
        CType(Me.txtDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RtlPanel1.ResumeLayout(False)
        Me.RtlPanel1.PerformLayout()
        Me.RtlPanel2.ResumeLayout(False)
        Me.RtlPanel2.PerformLayout()
        CType(Me.txtWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RtlPanel3.ResumeLayout(False)
        Me.RtlPanel3.PerformLayout()
        Me.RtlPanel4.ResumeLayout(False)
        Me.RtlPanel4.PerformLayout()
        Me.RtlPanel5.ResumeLayout(False)
        Me.RtlPanel5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As AccTools.RTLPanel
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RtlPanel1 As AccTools.RTLPanel
    Friend WithEvents rbCustom As System.Windows.Forms.RadioButton
    Friend WithEvents rbA3Portrait As System.Windows.Forms.RadioButton
    Friend WithEvents rbA4Landscape As System.Windows.Forms.RadioButton
    Friend WithEvents rbA4Portrait As System.Windows.Forms.RadioButton
    Friend WithEvents RtlPanel2 As AccTools.RTLPanel
    Friend WithEvents rbA5Landscape As System.Windows.Forms.RadioButton
    Friend WithEvents rbA5Portrait As System.Windows.Forms.RadioButton
    Public WithEvents txtDown As FenletorLib.azNumericUpDown
    Public WithEvents txtLeft As FenletorLib.azNumericUpDown
    Public WithEvents txtUp As FenletorLib.azNumericUpDown
    Public WithEvents txtRight As FenletorLib.azNumericUpDown
    Public WithEvents txtWidth As FenletorLib.azNumericUpDown
    Public WithEvents txtHeight As FenletorLib.azNumericUpDown
    Public WithEvents pnlPaper As System.Windows.Forms.Panel
    Friend WithEvents RtlPanel3 As AccTools.RTLPanel
    Friend WithEvents cbPrintBackColor As System.Windows.Forms.CheckBox
    Friend WithEvents btnBackgroundColor As System.Windows.Forms.Button
    Friend WithEvents ColorSelect As System.Windows.Forms.ColorDialog
    Friend WithEvents txtDateSeparator As System.Windows.Forms.TextBox
    Friend WithEvents cbPrintCentury As System.Windows.Forms.CheckBox
    Friend WithEvents RtlPanel4 As AccTools.RTLPanel
    Friend WithEvents btnEvenColor As System.Windows.Forms.Button
    Friend WithEvents cbEvenColor As System.Windows.Forms.CheckBox
    Friend WithEvents RtlPanel5 As AccTools.RTLPanel
    Friend WithEvents cbPrintFormat As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
