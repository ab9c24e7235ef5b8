<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DefineComputedAccount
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pnlKeys = New System.Windows.Forms.Panel()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnAddControl = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblSum = New FenletorLib.AccRialLabel()
        Me.pnl01 = New System.Windows.Forms.Panel()
        Me.ac01 = New AccWin.AccTools.AccAccountFull()
        Me.cb01 = New System.Windows.Forms.ComboBox()
        Me.txtPercent01 = New FenletorLib.AccNumber2()
        Me.txtValue01 = New FenletorLib.AccNumber2()
        Me.Label01 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.pnl02 = New System.Windows.Forms.Panel()
        Me.ac02 = New AccWin.AccTools.AccAccountFull()
        Me.cb02 = New System.Windows.Forms.ComboBox()
        Me.txtPercent02 = New FenletorLib.AccNumber2()
        Me.txtValue02 = New FenletorLib.AccNumber2()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.pbl14 = New System.Windows.Forms.Panel()
        Me.ac14 = New AccWin.AccTools.AccAccountFull()
        Me.cb14 = New System.Windows.Forms.ComboBox()
        Me.txtPercent14 = New FenletorLib.AccNumber2()
        Me.txtValue14 = New FenletorLib.AccNumber2()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.pnl13 = New System.Windows.Forms.Panel()
        Me.ac13 = New AccWin.AccTools.AccAccountFull()
        Me.cb13 = New System.Windows.Forms.ComboBox()
        Me.txtPercent13 = New FenletorLib.AccNumber2()
        Me.txtValue13 = New FenletorLib.AccNumber2()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.pnl12 = New System.Windows.Forms.Panel()
        Me.ac12 = New AccWin.AccTools.AccAccountFull()
        Me.cb12 = New System.Windows.Forms.ComboBox()
        Me.txtPercent12 = New FenletorLib.AccNumber2()
        Me.txtValue12 = New FenletorLib.AccNumber2()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.pnl11 = New System.Windows.Forms.Panel()
        Me.ac11 = New AccWin.AccTools.AccAccountFull()
        Me.cb11 = New System.Windows.Forms.ComboBox()
        Me.txtPercent11 = New FenletorLib.AccNumber2()
        Me.txtValue11 = New FenletorLib.AccNumber2()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.pnl10 = New System.Windows.Forms.Panel()
        Me.ac10 = New AccWin.AccTools.AccAccountFull()
        Me.cb10 = New System.Windows.Forms.ComboBox()
        Me.txtPercent10 = New FenletorLib.AccNumber2()
        Me.txtValue10 = New FenletorLib.AccNumber2()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.pnl09 = New System.Windows.Forms.Panel()
        Me.ac09 = New AccWin.AccTools.AccAccountFull()
        Me.cb09 = New System.Windows.Forms.ComboBox()
        Me.txtPercent09 = New FenletorLib.AccNumber2()
        Me.txtValue09 = New FenletorLib.AccNumber2()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.pnl08 = New System.Windows.Forms.Panel()
        Me.ac08 = New AccWin.AccTools.AccAccountFull()
        Me.cb08 = New System.Windows.Forms.ComboBox()
        Me.txtPercent08 = New FenletorLib.AccNumber2()
        Me.txtValue08 = New FenletorLib.AccNumber2()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.pnl07 = New System.Windows.Forms.Panel()
        Me.ac07 = New AccWin.AccTools.AccAccountFull()
        Me.cb07 = New System.Windows.Forms.ComboBox()
        Me.txtPercent07 = New FenletorLib.AccNumber2()
        Me.txtValue07 = New FenletorLib.AccNumber2()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.pnl06 = New System.Windows.Forms.Panel()
        Me.ac06 = New AccWin.AccTools.AccAccountFull()
        Me.cb06 = New System.Windows.Forms.ComboBox()
        Me.txtPercent06 = New FenletorLib.AccNumber2()
        Me.txtValue06 = New FenletorLib.AccNumber2()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.pnl05 = New System.Windows.Forms.Panel()
        Me.ac05 = New AccWin.AccTools.AccAccountFull()
        Me.cb05 = New System.Windows.Forms.ComboBox()
        Me.txtPercent05 = New FenletorLib.AccNumber2()
        Me.txtValue05 = New FenletorLib.AccNumber2()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.pnl04 = New System.Windows.Forms.Panel()
        Me.ac04 = New AccWin.AccTools.AccAccountFull()
        Me.cb04 = New System.Windows.Forms.ComboBox()
        Me.txtPercent04 = New FenletorLib.AccNumber2()
        Me.txtValue04 = New FenletorLib.AccNumber2()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel03 = New System.Windows.Forms.Panel()
        Me.ac03 = New AccWin.AccTools.AccAccountFull()
        Me.cb03 = New System.Windows.Forms.ComboBox()
        Me.txtPercent03 = New FenletorLib.AccNumber2()
        Me.txtValue03 = New FenletorLib.AccNumber2()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtTitle = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.pnlKeys.SuspendLayout()
        Me.pnl01.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.pnl02.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.pbl14.SuspendLayout()
        Me.pnl13.SuspendLayout()
        Me.pnl12.SuspendLayout()
        Me.pnl11.SuspendLayout()
        Me.pnl10.SuspendLayout()
        Me.pnl09.SuspendLayout()
        Me.pnl08.SuspendLayout()
        Me.pnl07.SuspendLayout()
        Me.pnl06.SuspendLayout()
        Me.pnl05.SuspendLayout()
        Me.pnl04.SuspendLayout()
        Me.Panel03.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("B Titr", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label1.Location = New System.Drawing.Point(163, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(520, 34)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "حساب"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Font = New System.Drawing.Font("B Titr", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label2.Location = New System.Drawing.Point(1, 1)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(162, 34)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "مبلغ با احتساب ضریب"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlKeys
        '
        Me.pnlKeys.BackColor = System.Drawing.SystemColors.ControlDark
        Me.pnlKeys.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlKeys.Controls.Add(Me.btnCancel)
        Me.pnlKeys.Controls.Add(Me.btnAddControl)
        Me.pnlKeys.Controls.Add(Me.btnOk)
        Me.pnlKeys.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlKeys.Location = New System.Drawing.Point(2, 529)
        Me.pnlKeys.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlKeys.Name = "pnlKeys"
        Me.pnlKeys.Padding = New System.Windows.Forms.Padding(20, 1, 20, 2)
        Me.pnlKeys.Size = New System.Drawing.Size(790, 36)
        Me.pnlKeys.TabIndex = 4
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.SystemColors.Control
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnCancel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCancel.Location = New System.Drawing.Point(604, 1)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(81, 29)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "ا&نصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnAddControl
        '
        Me.btnAddControl.BackColor = System.Drawing.SystemColors.Control
        Me.btnAddControl.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnAddControl.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnAddControl.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnAddControl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnAddControl.Location = New System.Drawing.Point(20, 1)
        Me.btnAddControl.Name = "btnAddControl"
        Me.btnAddControl.Size = New System.Drawing.Size(231, 29)
        Me.btnAddControl.TabIndex = 1
        Me.btnAddControl.Text = "ایجاد فضا برای حساب شماره 15"
        Me.btnAddControl.UseVisualStyleBackColor = False
        '
        'btnOk
        '
        Me.btnOk.BackColor = System.Drawing.SystemColors.Control
        Me.btnOk.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnOk.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnOk.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnOk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnOk.Location = New System.Drawing.Point(685, 1)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(81, 29)
        Me.btnOk.TabIndex = 0
        Me.btnOk.Text = "&تایید"
        Me.btnOk.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.Font = New System.Drawing.Font("B Titr", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(201, 495)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(240, 31)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "جـمـع با احتساب ضریب:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSum
        '
        Me.lblSum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSum.Font = New System.Drawing.Font("B Titr", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblSum.Location = New System.Drawing.Point(2, 493)
        Me.lblSum.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSum.Name = "lblSum"
        Me.lblSum.ReadOnly = True
        Me.lblSum.Size = New System.Drawing.Size(193, 36)
        Me.lblSum.TabIndex = 3
        Me.lblSum.TabStop = False
        Me.lblSum.Text = "0"
        Me.lblSum.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'pnl01
        '
        Me.pnl01.Controls.Add(Me.ac01)
        Me.pnl01.Controls.Add(Me.cb01)
        Me.pnl01.Controls.Add(Me.txtPercent01)
        Me.pnl01.Controls.Add(Me.txtValue01)
        Me.pnl01.Controls.Add(Me.Label01)
        Me.pnl01.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl01.Location = New System.Drawing.Point(0, 0)
        Me.pnl01.Name = "pnl01"
        Me.pnl01.Padding = New System.Windows.Forms.Padding(1)
        Me.pnl01.Size = New System.Drawing.Size(790, 30)
        Me.pnl01.TabIndex = 1
        '
        'ac01
        '
        Me.ac01.AccTotal = Nothing
        Me.ac01.AccType = -1
        Me.ac01.BackColor = System.Drawing.SystemColors.Control
        Me.ac01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ac01.CodeType = AccWin.AccTools.AccTypes.CodeTypes.کل
        Me.ac01.CommType = AccWin.AccTools.AccTypes.CommitteeType1.کمیته_انتظامی
        Me.ac01.ControlIDs = Nothing
        Me.ac01.Detail1IDs = Nothing
        Me.ac01.Detail2IDs = Nothing
        Me.ac01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ac01.Location = New System.Drawing.Point(253, 1)
        Me.ac01.Name = "ac01"
        Me.ac01.ReadOnly = False
        Me.ac01.Remaider = New Decimal(New Integer() {12345, 0, 0, 0})
        Me.ac01.RemaiderLabel = "مانده:"
        Me.ac01.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ac01.SelectedRow = Nothing
        Me.ac01.SelectionLevel = 0
        Me.ac01.SelectLeaf = False
        Me.ac01.ShowList = True
        Me.ac01.ShowRemainder = False
        Me.ac01.Size = New System.Drawing.Size(430, 28)
        Me.ac01.TabIndex = 2
        Me.ac01.TotalIDs = Nothing
        '
        'cb01
        '
        Me.cb01.Dock = System.Windows.Forms.DockStyle.Left
        Me.cb01.FormattingEnabled = True
        Me.cb01.Items.AddRange(New Object() {"مانده", "بدهكار", "بستانكار"})
        Me.cb01.Location = New System.Drawing.Point(163, 1)
        Me.cb01.Name = "cb01"
        Me.cb01.Size = New System.Drawing.Size(90, 27)
        Me.cb01.TabIndex = 4
        Me.cb01.Text = "مانده"
        '
        'txtPercent01
        '
        Me.txtPercent01.Dock = System.Windows.Forms.DockStyle.Right
        Me.txtPercent01.Location = New System.Drawing.Point(683, 1)
        Me.txtPercent01.MaxLength = 8
        Me.txtPercent01.Name = "txtPercent01"
        Me.txtPercent01.Size = New System.Drawing.Size(70, 27)
        Me.txtPercent01.TabIndex = 1
        Me.txtPercent01.Text = "0"
        Me.txtPercent01.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtValue01
        '
        Me.txtValue01.Dock = System.Windows.Forms.DockStyle.Left
        Me.txtValue01.Location = New System.Drawing.Point(1, 1)
        Me.txtValue01.MaxLength = 18
        Me.txtValue01.Name = "txtValue01"
        Me.txtValue01.ReadOnly = True
        Me.txtValue01.Size = New System.Drawing.Size(162, 27)
        Me.txtValue01.TabIndex = 3
        Me.txtValue01.TabStop = False
        Me.txtValue01.Text = "0"
        Me.txtValue01.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label01
        '
        Me.Label01.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label01.Font = New System.Drawing.Font("B Titr", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label01.Location = New System.Drawing.Point(753, 1)
        Me.Label01.Name = "Label01"
        Me.Label01.Size = New System.Drawing.Size(36, 28)
        Me.Label01.TabIndex = 0
        Me.Label01.Text = "1"
        Me.Label01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(2, 35)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(1)
        Me.Panel2.Size = New System.Drawing.Size(790, 36)
        Me.Panel2.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Font = New System.Drawing.Font("B Titr", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label3.Location = New System.Drawing.Point(683, 1)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(106, 34)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "ضریب(درصد)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl02
        '
        Me.pnl02.Controls.Add(Me.ac02)
        Me.pnl02.Controls.Add(Me.cb02)
        Me.pnl02.Controls.Add(Me.txtPercent02)
        Me.pnl02.Controls.Add(Me.txtValue02)
        Me.pnl02.Controls.Add(Me.Label21)
        Me.pnl02.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl02.Location = New System.Drawing.Point(0, 30)
        Me.pnl02.Name = "pnl02"
        Me.pnl02.Padding = New System.Windows.Forms.Padding(1)
        Me.pnl02.Size = New System.Drawing.Size(790, 30)
        Me.pnl02.TabIndex = 2
        '
        'ac02
        '
        Me.ac02.AccTotal = Nothing
        Me.ac02.AccType = -1
        Me.ac02.BackColor = System.Drawing.SystemColors.Control
        Me.ac02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ac02.CodeType = AccWin.AccTools.AccTypes.CodeTypes.کل
        Me.ac02.CommType = AccWin.AccTools.AccTypes.CommitteeType1.کمیته_انتظامی
        Me.ac02.ControlIDs = Nothing
        Me.ac02.Detail1IDs = Nothing
        Me.ac02.Detail2IDs = Nothing
        Me.ac02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ac02.Location = New System.Drawing.Point(253, 1)
        Me.ac02.Name = "ac02"
        Me.ac02.ReadOnly = False
        Me.ac02.Remaider = New Decimal(New Integer() {12345, 0, 0, 0})
        Me.ac02.RemaiderLabel = "مانده:"
        Me.ac02.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ac02.SelectedRow = Nothing
        Me.ac02.SelectionLevel = 0
        Me.ac02.SelectLeaf = False
        Me.ac02.ShowList = True
        Me.ac02.ShowRemainder = False
        Me.ac02.Size = New System.Drawing.Size(430, 28)
        Me.ac02.TabIndex = 2
        Me.ac02.TotalIDs = Nothing
        '
        'cb02
        '
        Me.cb02.Dock = System.Windows.Forms.DockStyle.Left
        Me.cb02.FormattingEnabled = True
        Me.cb02.Items.AddRange(New Object() {"مانده", "بدهكار", "بستانكار"})
        Me.cb02.Location = New System.Drawing.Point(163, 1)
        Me.cb02.Name = "cb02"
        Me.cb02.Size = New System.Drawing.Size(90, 27)
        Me.cb02.TabIndex = 5
        Me.cb02.Text = "مانده"
        '
        'txtPercent02
        '
        Me.txtPercent02.Dock = System.Windows.Forms.DockStyle.Right
        Me.txtPercent02.Location = New System.Drawing.Point(683, 1)
        Me.txtPercent02.MaxLength = 8
        Me.txtPercent02.Name = "txtPercent02"
        Me.txtPercent02.Size = New System.Drawing.Size(70, 27)
        Me.txtPercent02.TabIndex = 1
        Me.txtPercent02.Text = "0"
        Me.txtPercent02.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtValue02
        '
        Me.txtValue02.Dock = System.Windows.Forms.DockStyle.Left
        Me.txtValue02.Location = New System.Drawing.Point(1, 1)
        Me.txtValue02.MaxLength = 18
        Me.txtValue02.Name = "txtValue02"
        Me.txtValue02.ReadOnly = True
        Me.txtValue02.Size = New System.Drawing.Size(162, 27)
        Me.txtValue02.TabIndex = 3
        Me.txtValue02.TabStop = False
        Me.txtValue02.Text = "0"
        Me.txtValue02.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label21
        '
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label21.Font = New System.Drawing.Font("B Titr", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label21.Location = New System.Drawing.Point(753, 1)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(36, 28)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "2"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.AutoScroll = True
        Me.pnlMain.Controls.Add(Me.pbl14)
        Me.pnlMain.Controls.Add(Me.pnl13)
        Me.pnlMain.Controls.Add(Me.pnl12)
        Me.pnlMain.Controls.Add(Me.pnl11)
        Me.pnlMain.Controls.Add(Me.pnl10)
        Me.pnlMain.Controls.Add(Me.pnl09)
        Me.pnlMain.Controls.Add(Me.pnl08)
        Me.pnlMain.Controls.Add(Me.pnl07)
        Me.pnlMain.Controls.Add(Me.pnl06)
        Me.pnlMain.Controls.Add(Me.pnl05)
        Me.pnlMain.Controls.Add(Me.pnl04)
        Me.pnlMain.Controls.Add(Me.Panel03)
        Me.pnlMain.Controls.Add(Me.pnl02)
        Me.pnlMain.Controls.Add(Me.pnl01)
        Me.pnlMain.Location = New System.Drawing.Point(2, 71)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(790, 420)
        Me.pnlMain.TabIndex = 1
        '
        'pbl14
        '
        Me.pbl14.Controls.Add(Me.ac14)
        Me.pbl14.Controls.Add(Me.cb14)
        Me.pbl14.Controls.Add(Me.txtPercent14)
        Me.pbl14.Controls.Add(Me.txtValue14)
        Me.pbl14.Controls.Add(Me.Label33)
        Me.pbl14.Dock = System.Windows.Forms.DockStyle.Top
        Me.pbl14.Location = New System.Drawing.Point(0, 390)
        Me.pbl14.Name = "pbl14"
        Me.pbl14.Padding = New System.Windows.Forms.Padding(1)
        Me.pbl14.Size = New System.Drawing.Size(790, 30)
        Me.pbl14.TabIndex = 14
        '
        'ac14
        '
        Me.ac14.AccTotal = Nothing
        Me.ac14.AccType = -1
        Me.ac14.BackColor = System.Drawing.SystemColors.Control
        Me.ac14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ac14.CodeType = AccWin.AccTools.AccTypes.CodeTypes.کل
        Me.ac14.CommType = AccWin.AccTools.AccTypes.CommitteeType1.کمیته_انتظامی
        Me.ac14.ControlIDs = Nothing
        Me.ac14.Detail1IDs = Nothing
        Me.ac14.Detail2IDs = Nothing
        Me.ac14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ac14.Location = New System.Drawing.Point(253, 1)
        Me.ac14.Name = "ac14"
        Me.ac14.ReadOnly = False
        Me.ac14.Remaider = New Decimal(New Integer() {12345, 0, 0, 0})
        Me.ac14.RemaiderLabel = "مانده:"
        Me.ac14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ac14.SelectedRow = Nothing
        Me.ac14.SelectionLevel = 0
        Me.ac14.SelectLeaf = False
        Me.ac14.ShowList = True
        Me.ac14.ShowRemainder = False
        Me.ac14.Size = New System.Drawing.Size(430, 28)
        Me.ac14.TabIndex = 2
        Me.ac14.TotalIDs = Nothing
        '
        'cb14
        '
        Me.cb14.Dock = System.Windows.Forms.DockStyle.Left
        Me.cb14.FormattingEnabled = True
        Me.cb14.Items.AddRange(New Object() {"مانده", "بدهكار", "بستانكار"})
        Me.cb14.Location = New System.Drawing.Point(163, 1)
        Me.cb14.Name = "cb14"
        Me.cb14.Size = New System.Drawing.Size(90, 27)
        Me.cb14.TabIndex = 5
        Me.cb14.Text = "مانده"
        '
        'txtPercent14
        '
        Me.txtPercent14.Dock = System.Windows.Forms.DockStyle.Right
        Me.txtPercent14.Location = New System.Drawing.Point(683, 1)
        Me.txtPercent14.MaxLength = 8
        Me.txtPercent14.Name = "txtPercent14"
        Me.txtPercent14.Size = New System.Drawing.Size(70, 27)
        Me.txtPercent14.TabIndex = 1
        Me.txtPercent14.Text = "0"
        Me.txtPercent14.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtValue14
        '
        Me.txtValue14.Dock = System.Windows.Forms.DockStyle.Left
        Me.txtValue14.Location = New System.Drawing.Point(1, 1)
        Me.txtValue14.MaxLength = 18
        Me.txtValue14.Name = "txtValue14"
        Me.txtValue14.ReadOnly = True
        Me.txtValue14.Size = New System.Drawing.Size(162, 27)
        Me.txtValue14.TabIndex = 3
        Me.txtValue14.TabStop = False
        Me.txtValue14.Text = "0"
        Me.txtValue14.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label33
        '
        Me.Label33.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label33.Font = New System.Drawing.Font("B Titr", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label33.Location = New System.Drawing.Point(753, 1)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(36, 28)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "14"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl13
        '
        Me.pnl13.Controls.Add(Me.ac13)
        Me.pnl13.Controls.Add(Me.cb13)
        Me.pnl13.Controls.Add(Me.txtPercent13)
        Me.pnl13.Controls.Add(Me.txtValue13)
        Me.pnl13.Controls.Add(Me.Label31)
        Me.pnl13.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl13.Location = New System.Drawing.Point(0, 360)
        Me.pnl13.Name = "pnl13"
        Me.pnl13.Padding = New System.Windows.Forms.Padding(1)
        Me.pnl13.Size = New System.Drawing.Size(790, 30)
        Me.pnl13.TabIndex = 13
        '
        'ac13
        '
        Me.ac13.AccTotal = Nothing
        Me.ac13.AccType = -1
        Me.ac13.BackColor = System.Drawing.SystemColors.Control
        Me.ac13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ac13.CodeType = AccWin.AccTools.AccTypes.CodeTypes.کل
        Me.ac13.CommType = AccWin.AccTools.AccTypes.CommitteeType1.کمیته_انتظامی
        Me.ac13.ControlIDs = Nothing
        Me.ac13.Detail1IDs = Nothing
        Me.ac13.Detail2IDs = Nothing
        Me.ac13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ac13.Location = New System.Drawing.Point(253, 1)
        Me.ac13.Name = "ac13"
        Me.ac13.ReadOnly = False
        Me.ac13.Remaider = New Decimal(New Integer() {12345, 0, 0, 0})
        Me.ac13.RemaiderLabel = "مانده:"
        Me.ac13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ac13.SelectedRow = Nothing
        Me.ac13.SelectionLevel = 0
        Me.ac13.SelectLeaf = False
        Me.ac13.ShowList = True
        Me.ac13.ShowRemainder = False
        Me.ac13.Size = New System.Drawing.Size(430, 28)
        Me.ac13.TabIndex = 2
        Me.ac13.TotalIDs = Nothing
        '
        'cb13
        '
        Me.cb13.Dock = System.Windows.Forms.DockStyle.Left
        Me.cb13.FormattingEnabled = True
        Me.cb13.Items.AddRange(New Object() {"مانده", "بدهكار", "بستانكار"})
        Me.cb13.Location = New System.Drawing.Point(163, 1)
        Me.cb13.Name = "cb13"
        Me.cb13.Size = New System.Drawing.Size(90, 27)
        Me.cb13.TabIndex = 5
        Me.cb13.Text = "مانده"
        '
        'txtPercent13
        '
        Me.txtPercent13.Dock = System.Windows.Forms.DockStyle.Right
        Me.txtPercent13.Location = New System.Drawing.Point(683, 1)
        Me.txtPercent13.MaxLength = 8
        Me.txtPercent13.Name = "txtPercent13"
        Me.txtPercent13.Size = New System.Drawing.Size(70, 27)
        Me.txtPercent13.TabIndex = 1
        Me.txtPercent13.Text = "0"
        Me.txtPercent13.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtValue13
        '
        Me.txtValue13.Dock = System.Windows.Forms.DockStyle.Left
        Me.txtValue13.Location = New System.Drawing.Point(1, 1)
        Me.txtValue13.MaxLength = 18
        Me.txtValue13.Name = "txtValue13"
        Me.txtValue13.ReadOnly = True
        Me.txtValue13.Size = New System.Drawing.Size(162, 27)
        Me.txtValue13.TabIndex = 3
        Me.txtValue13.TabStop = False
        Me.txtValue13.Text = "0"
        Me.txtValue13.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label31
        '
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label31.Font = New System.Drawing.Font("B Titr", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label31.Location = New System.Drawing.Point(753, 1)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(36, 28)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "13"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl12
        '
        Me.pnl12.Controls.Add(Me.ac12)
        Me.pnl12.Controls.Add(Me.cb12)
        Me.pnl12.Controls.Add(Me.txtPercent12)
        Me.pnl12.Controls.Add(Me.txtValue12)
        Me.pnl12.Controls.Add(Me.Label29)
        Me.pnl12.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl12.Location = New System.Drawing.Point(0, 330)
        Me.pnl12.Name = "pnl12"
        Me.pnl12.Padding = New System.Windows.Forms.Padding(1)
        Me.pnl12.Size = New System.Drawing.Size(790, 30)
        Me.pnl12.TabIndex = 12
        '
        'ac12
        '
        Me.ac12.AccTotal = Nothing
        Me.ac12.AccType = -1
        Me.ac12.BackColor = System.Drawing.SystemColors.Control
        Me.ac12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ac12.CodeType = AccWin.AccTools.AccTypes.CodeTypes.کل
        Me.ac12.CommType = AccWin.AccTools.AccTypes.CommitteeType1.کمیته_انتظامی
        Me.ac12.ControlIDs = Nothing
        Me.ac12.Detail1IDs = Nothing
        Me.ac12.Detail2IDs = Nothing
        Me.ac12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ac12.Location = New System.Drawing.Point(253, 1)
        Me.ac12.Name = "ac12"
        Me.ac12.ReadOnly = False
        Me.ac12.Remaider = New Decimal(New Integer() {12345, 0, 0, 0})
        Me.ac12.RemaiderLabel = "مانده:"
        Me.ac12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ac12.SelectedRow = Nothing
        Me.ac12.SelectionLevel = 0
        Me.ac12.SelectLeaf = False
        Me.ac12.ShowList = True
        Me.ac12.ShowRemainder = False
        Me.ac12.Size = New System.Drawing.Size(430, 28)
        Me.ac12.TabIndex = 2
        Me.ac12.TotalIDs = Nothing
        '
        'cb12
        '
        Me.cb12.Dock = System.Windows.Forms.DockStyle.Left
        Me.cb12.FormattingEnabled = True
        Me.cb12.Items.AddRange(New Object() {"مانده", "بدهكار", "بستانكار"})
        Me.cb12.Location = New System.Drawing.Point(163, 1)
        Me.cb12.Name = "cb12"
        Me.cb12.Size = New System.Drawing.Size(90, 27)
        Me.cb12.TabIndex = 5
        Me.cb12.Text = "مانده"
        '
        'txtPercent12
        '
        Me.txtPercent12.Dock = System.Windows.Forms.DockStyle.Right
        Me.txtPercent12.Location = New System.Drawing.Point(683, 1)
        Me.txtPercent12.MaxLength = 8
        Me.txtPercent12.Name = "txtPercent12"
        Me.txtPercent12.Size = New System.Drawing.Size(70, 27)
        Me.txtPercent12.TabIndex = 1
        Me.txtPercent12.Text = "0"
        Me.txtPercent12.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtValue12
        '
        Me.txtValue12.Dock = System.Windows.Forms.DockStyle.Left
        Me.txtValue12.Location = New System.Drawing.Point(1, 1)
        Me.txtValue12.MaxLength = 18
        Me.txtValue12.Name = "txtValue12"
        Me.txtValue12.ReadOnly = True
        Me.txtValue12.Size = New System.Drawing.Size(162, 27)
        Me.txtValue12.TabIndex = 3
        Me.txtValue12.TabStop = False
        Me.txtValue12.Text = "0"
        Me.txtValue12.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label29
        '
        Me.Label29.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label29.Font = New System.Drawing.Font("B Titr", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label29.Location = New System.Drawing.Point(753, 1)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(36, 28)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "12"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl11
        '
        Me.pnl11.Controls.Add(Me.ac11)
        Me.pnl11.Controls.Add(Me.cb11)
        Me.pnl11.Controls.Add(Me.txtPercent11)
        Me.pnl11.Controls.Add(Me.txtValue11)
        Me.pnl11.Controls.Add(Me.Label27)
        Me.pnl11.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl11.Location = New System.Drawing.Point(0, 300)
        Me.pnl11.Name = "pnl11"
        Me.pnl11.Padding = New System.Windows.Forms.Padding(1)
        Me.pnl11.Size = New System.Drawing.Size(790, 30)
        Me.pnl11.TabIndex = 11
        '
        'ac11
        '
        Me.ac11.AccTotal = Nothing
        Me.ac11.AccType = -1
        Me.ac11.BackColor = System.Drawing.SystemColors.Control
        Me.ac11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ac11.CodeType = AccWin.AccTools.AccTypes.CodeTypes.کل
        Me.ac11.CommType = AccWin.AccTools.AccTypes.CommitteeType1.کمیته_انتظامی
        Me.ac11.ControlIDs = Nothing
        Me.ac11.Detail1IDs = Nothing
        Me.ac11.Detail2IDs = Nothing
        Me.ac11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ac11.Location = New System.Drawing.Point(253, 1)
        Me.ac11.Name = "ac11"
        Me.ac11.ReadOnly = False
        Me.ac11.Remaider = New Decimal(New Integer() {12345, 0, 0, 0})
        Me.ac11.RemaiderLabel = "مانده:"
        Me.ac11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ac11.SelectedRow = Nothing
        Me.ac11.SelectionLevel = 0
        Me.ac11.SelectLeaf = False
        Me.ac11.ShowList = True
        Me.ac11.ShowRemainder = False
        Me.ac11.Size = New System.Drawing.Size(430, 28)
        Me.ac11.TabIndex = 2
        Me.ac11.TotalIDs = Nothing
        '
        'cb11
        '
        Me.cb11.Dock = System.Windows.Forms.DockStyle.Left
        Me.cb11.FormattingEnabled = True
        Me.cb11.Items.AddRange(New Object() {"مانده", "بدهكار", "بستانكار"})
        Me.cb11.Location = New System.Drawing.Point(163, 1)
        Me.cb11.Name = "cb11"
        Me.cb11.Size = New System.Drawing.Size(90, 27)
        Me.cb11.TabIndex = 5
        Me.cb11.Text = "مانده"
        '
        'txtPercent11
        '
        Me.txtPercent11.Dock = System.Windows.Forms.DockStyle.Right
        Me.txtPercent11.Location = New System.Drawing.Point(683, 1)
        Me.txtPercent11.MaxLength = 8
        Me.txtPercent11.Name = "txtPercent11"
        Me.txtPercent11.Size = New System.Drawing.Size(70, 27)
        Me.txtPercent11.TabIndex = 1
        Me.txtPercent11.Text = "0"
        Me.txtPercent11.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtValue11
        '
        Me.txtValue11.Dock = System.Windows.Forms.DockStyle.Left
        Me.txtValue11.Location = New System.Drawing.Point(1, 1)
        Me.txtValue11.MaxLength = 18
        Me.txtValue11.Name = "txtValue11"
        Me.txtValue11.ReadOnly = True
        Me.txtValue11.Size = New System.Drawing.Size(162, 27)
        Me.txtValue11.TabIndex = 3
        Me.txtValue11.TabStop = False
        Me.txtValue11.Text = "0"
        Me.txtValue11.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label27
        '
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label27.Font = New System.Drawing.Font("B Titr", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label27.Location = New System.Drawing.Point(753, 1)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(36, 28)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "11"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl10
        '
        Me.pnl10.Controls.Add(Me.ac10)
        Me.pnl10.Controls.Add(Me.cb10)
        Me.pnl10.Controls.Add(Me.txtPercent10)
        Me.pnl10.Controls.Add(Me.txtValue10)
        Me.pnl10.Controls.Add(Me.Label25)
        Me.pnl10.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl10.Location = New System.Drawing.Point(0, 270)
        Me.pnl10.Name = "pnl10"
        Me.pnl10.Padding = New System.Windows.Forms.Padding(1)
        Me.pnl10.Size = New System.Drawing.Size(790, 30)
        Me.pnl10.TabIndex = 10
        '
        'ac10
        '
        Me.ac10.AccTotal = Nothing
        Me.ac10.AccType = -1
        Me.ac10.BackColor = System.Drawing.SystemColors.Control
        Me.ac10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ac10.CodeType = AccWin.AccTools.AccTypes.CodeTypes.کل
        Me.ac10.CommType = AccWin.AccTools.AccTypes.CommitteeType1.کمیته_انتظامی
        Me.ac10.ControlIDs = Nothing
        Me.ac10.Detail1IDs = Nothing
        Me.ac10.Detail2IDs = Nothing
        Me.ac10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ac10.Location = New System.Drawing.Point(253, 1)
        Me.ac10.Name = "ac10"
        Me.ac10.ReadOnly = False
        Me.ac10.Remaider = New Decimal(New Integer() {12345, 0, 0, 0})
        Me.ac10.RemaiderLabel = "مانده:"
        Me.ac10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ac10.SelectedRow = Nothing
        Me.ac10.SelectionLevel = 0
        Me.ac10.SelectLeaf = False
        Me.ac10.ShowList = True
        Me.ac10.ShowRemainder = False
        Me.ac10.Size = New System.Drawing.Size(430, 28)
        Me.ac10.TabIndex = 2
        Me.ac10.TotalIDs = Nothing
        '
        'cb10
        '
        Me.cb10.Dock = System.Windows.Forms.DockStyle.Left
        Me.cb10.FormattingEnabled = True
        Me.cb10.Items.AddRange(New Object() {"مانده", "بدهكار", "بستانكار"})
        Me.cb10.Location = New System.Drawing.Point(163, 1)
        Me.cb10.Name = "cb10"
        Me.cb10.Size = New System.Drawing.Size(90, 27)
        Me.cb10.TabIndex = 5
        Me.cb10.Text = "مانده"
        '
        'txtPercent10
        '
        Me.txtPercent10.Dock = System.Windows.Forms.DockStyle.Right
        Me.txtPercent10.Location = New System.Drawing.Point(683, 1)
        Me.txtPercent10.MaxLength = 8
        Me.txtPercent10.Name = "txtPercent10"
        Me.txtPercent10.Size = New System.Drawing.Size(70, 27)
        Me.txtPercent10.TabIndex = 1
        Me.txtPercent10.Text = "0"
        Me.txtPercent10.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtValue10
        '
        Me.txtValue10.Dock = System.Windows.Forms.DockStyle.Left
        Me.txtValue10.Location = New System.Drawing.Point(1, 1)
        Me.txtValue10.MaxLength = 18
        Me.txtValue10.Name = "txtValue10"
        Me.txtValue10.ReadOnly = True
        Me.txtValue10.Size = New System.Drawing.Size(162, 27)
        Me.txtValue10.TabIndex = 3
        Me.txtValue10.TabStop = False
        Me.txtValue10.Text = "0"
        Me.txtValue10.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label25
        '
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label25.Font = New System.Drawing.Font("B Titr", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label25.Location = New System.Drawing.Point(753, 1)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(36, 28)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "10"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl09
        '
        Me.pnl09.Controls.Add(Me.ac09)
        Me.pnl09.Controls.Add(Me.cb09)
        Me.pnl09.Controls.Add(Me.txtPercent09)
        Me.pnl09.Controls.Add(Me.txtValue09)
        Me.pnl09.Controls.Add(Me.Label23)
        Me.pnl09.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl09.Location = New System.Drawing.Point(0, 240)
        Me.pnl09.Name = "pnl09"
        Me.pnl09.Padding = New System.Windows.Forms.Padding(1)
        Me.pnl09.Size = New System.Drawing.Size(790, 30)
        Me.pnl09.TabIndex = 9
        '
        'ac09
        '
        Me.ac09.AccTotal = Nothing
        Me.ac09.AccType = -1
        Me.ac09.BackColor = System.Drawing.SystemColors.Control
        Me.ac09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ac09.CodeType = AccWin.AccTools.AccTypes.CodeTypes.کل
        Me.ac09.CommType = AccWin.AccTools.AccTypes.CommitteeType1.کمیته_انتظامی
        Me.ac09.ControlIDs = Nothing
        Me.ac09.Detail1IDs = Nothing
        Me.ac09.Detail2IDs = Nothing
        Me.ac09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ac09.Location = New System.Drawing.Point(253, 1)
        Me.ac09.Name = "ac09"
        Me.ac09.ReadOnly = False
        Me.ac09.Remaider = New Decimal(New Integer() {12345, 0, 0, 0})
        Me.ac09.RemaiderLabel = "مانده:"
        Me.ac09.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ac09.SelectedRow = Nothing
        Me.ac09.SelectionLevel = 0
        Me.ac09.SelectLeaf = False
        Me.ac09.ShowList = True
        Me.ac09.ShowRemainder = False
        Me.ac09.Size = New System.Drawing.Size(430, 28)
        Me.ac09.TabIndex = 2
        Me.ac09.TotalIDs = Nothing
        '
        'cb09
        '
        Me.cb09.Dock = System.Windows.Forms.DockStyle.Left
        Me.cb09.FormattingEnabled = True
        Me.cb09.Items.AddRange(New Object() {"مانده", "بدهكار", "بستانكار"})
        Me.cb09.Location = New System.Drawing.Point(163, 1)
        Me.cb09.Name = "cb09"
        Me.cb09.Size = New System.Drawing.Size(90, 27)
        Me.cb09.TabIndex = 5
        Me.cb09.Text = "مانده"
        '
        'txtPercent09
        '
        Me.txtPercent09.Dock = System.Windows.Forms.DockStyle.Right
        Me.txtPercent09.Location = New System.Drawing.Point(683, 1)
        Me.txtPercent09.MaxLength = 8
        Me.txtPercent09.Name = "txtPercent09"
        Me.txtPercent09.Size = New System.Drawing.Size(70, 27)
        Me.txtPercent09.TabIndex = 1
        Me.txtPercent09.Text = "0"
        Me.txtPercent09.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtValue09
        '
        Me.txtValue09.Dock = System.Windows.Forms.DockStyle.Left
        Me.txtValue09.Location = New System.Drawing.Point(1, 1)
        Me.txtValue09.MaxLength = 18
        Me.txtValue09.Name = "txtValue09"
        Me.txtValue09.ReadOnly = True
        Me.txtValue09.Size = New System.Drawing.Size(162, 27)
        Me.txtValue09.TabIndex = 3
        Me.txtValue09.TabStop = False
        Me.txtValue09.Text = "0"
        Me.txtValue09.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label23
        '
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label23.Font = New System.Drawing.Font("B Titr", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label23.Location = New System.Drawing.Point(753, 1)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(36, 28)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "9"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl08
        '
        Me.pnl08.Controls.Add(Me.ac08)
        Me.pnl08.Controls.Add(Me.cb08)
        Me.pnl08.Controls.Add(Me.txtPercent08)
        Me.pnl08.Controls.Add(Me.txtValue08)
        Me.pnl08.Controls.Add(Me.Label17)
        Me.pnl08.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl08.Location = New System.Drawing.Point(0, 210)
        Me.pnl08.Name = "pnl08"
        Me.pnl08.Padding = New System.Windows.Forms.Padding(1)
        Me.pnl08.Size = New System.Drawing.Size(790, 30)
        Me.pnl08.TabIndex = 8
        '
        'ac08
        '
        Me.ac08.AccTotal = Nothing
        Me.ac08.AccType = -1
        Me.ac08.BackColor = System.Drawing.SystemColors.Control
        Me.ac08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ac08.CodeType = AccWin.AccTools.AccTypes.CodeTypes.کل
        Me.ac08.CommType = AccWin.AccTools.AccTypes.CommitteeType1.کمیته_انتظامی
        Me.ac08.ControlIDs = Nothing
        Me.ac08.Detail1IDs = Nothing
        Me.ac08.Detail2IDs = Nothing
        Me.ac08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ac08.Location = New System.Drawing.Point(253, 1)
        Me.ac08.Name = "ac08"
        Me.ac08.ReadOnly = False
        Me.ac08.Remaider = New Decimal(New Integer() {12345, 0, 0, 0})
        Me.ac08.RemaiderLabel = "مانده:"
        Me.ac08.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ac08.SelectedRow = Nothing
        Me.ac08.SelectionLevel = 0
        Me.ac08.SelectLeaf = False
        Me.ac08.ShowList = True
        Me.ac08.ShowRemainder = False
        Me.ac08.Size = New System.Drawing.Size(430, 28)
        Me.ac08.TabIndex = 2
        Me.ac08.TotalIDs = Nothing
        '
        'cb08
        '
        Me.cb08.Dock = System.Windows.Forms.DockStyle.Left
        Me.cb08.FormattingEnabled = True
        Me.cb08.Items.AddRange(New Object() {"مانده", "بدهكار", "بستانكار"})
        Me.cb08.Location = New System.Drawing.Point(163, 1)
        Me.cb08.Name = "cb08"
        Me.cb08.Size = New System.Drawing.Size(90, 27)
        Me.cb08.TabIndex = 5
        Me.cb08.Text = "مانده"
        '
        'txtPercent08
        '
        Me.txtPercent08.Dock = System.Windows.Forms.DockStyle.Right
        Me.txtPercent08.Location = New System.Drawing.Point(683, 1)
        Me.txtPercent08.MaxLength = 8
        Me.txtPercent08.Name = "txtPercent08"
        Me.txtPercent08.Size = New System.Drawing.Size(70, 27)
        Me.txtPercent08.TabIndex = 1
        Me.txtPercent08.Text = "0"
        Me.txtPercent08.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtValue08
        '
        Me.txtValue08.Dock = System.Windows.Forms.DockStyle.Left
        Me.txtValue08.Location = New System.Drawing.Point(1, 1)
        Me.txtValue08.MaxLength = 18
        Me.txtValue08.Name = "txtValue08"
        Me.txtValue08.ReadOnly = True
        Me.txtValue08.Size = New System.Drawing.Size(162, 27)
        Me.txtValue08.TabIndex = 3
        Me.txtValue08.TabStop = False
        Me.txtValue08.Text = "0"
        Me.txtValue08.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label17
        '
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label17.Font = New System.Drawing.Font("B Titr", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label17.Location = New System.Drawing.Point(753, 1)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(36, 28)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "8"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl07
        '
        Me.pnl07.Controls.Add(Me.ac07)
        Me.pnl07.Controls.Add(Me.cb07)
        Me.pnl07.Controls.Add(Me.txtPercent07)
        Me.pnl07.Controls.Add(Me.txtValue07)
        Me.pnl07.Controls.Add(Me.Label15)
        Me.pnl07.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl07.Location = New System.Drawing.Point(0, 180)
        Me.pnl07.Name = "pnl07"
        Me.pnl07.Padding = New System.Windows.Forms.Padding(1)
        Me.pnl07.Size = New System.Drawing.Size(790, 30)
        Me.pnl07.TabIndex = 7
        '
        'ac07
        '
        Me.ac07.AccTotal = Nothing
        Me.ac07.AccType = -1
        Me.ac07.BackColor = System.Drawing.SystemColors.Control
        Me.ac07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ac07.CodeType = AccWin.AccTools.AccTypes.CodeTypes.کل
        Me.ac07.CommType = AccWin.AccTools.AccTypes.CommitteeType1.کمیته_انتظامی
        Me.ac07.ControlIDs = Nothing
        Me.ac07.Detail1IDs = Nothing
        Me.ac07.Detail2IDs = Nothing
        Me.ac07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ac07.Location = New System.Drawing.Point(253, 1)
        Me.ac07.Name = "ac07"
        Me.ac07.ReadOnly = False
        Me.ac07.Remaider = New Decimal(New Integer() {12345, 0, 0, 0})
        Me.ac07.RemaiderLabel = "مانده:"
        Me.ac07.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ac07.SelectedRow = Nothing
        Me.ac07.SelectionLevel = 0
        Me.ac07.SelectLeaf = False
        Me.ac07.ShowList = True
        Me.ac07.ShowRemainder = False
        Me.ac07.Size = New System.Drawing.Size(430, 28)
        Me.ac07.TabIndex = 2
        Me.ac07.TotalIDs = Nothing
        '
        'cb07
        '
        Me.cb07.Dock = System.Windows.Forms.DockStyle.Left
        Me.cb07.FormattingEnabled = True
        Me.cb07.Items.AddRange(New Object() {"مانده", "بدهكار", "بستانكار"})
        Me.cb07.Location = New System.Drawing.Point(163, 1)
        Me.cb07.Name = "cb07"
        Me.cb07.Size = New System.Drawing.Size(90, 27)
        Me.cb07.TabIndex = 5
        Me.cb07.Text = "مانده"
        '
        'txtPercent07
        '
        Me.txtPercent07.Dock = System.Windows.Forms.DockStyle.Right
        Me.txtPercent07.Location = New System.Drawing.Point(683, 1)
        Me.txtPercent07.MaxLength = 8
        Me.txtPercent07.Name = "txtPercent07"
        Me.txtPercent07.Size = New System.Drawing.Size(70, 27)
        Me.txtPercent07.TabIndex = 1
        Me.txtPercent07.Text = "0"
        Me.txtPercent07.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtValue07
        '
        Me.txtValue07.Dock = System.Windows.Forms.DockStyle.Left
        Me.txtValue07.Location = New System.Drawing.Point(1, 1)
        Me.txtValue07.MaxLength = 18
        Me.txtValue07.Name = "txtValue07"
        Me.txtValue07.ReadOnly = True
        Me.txtValue07.Size = New System.Drawing.Size(162, 27)
        Me.txtValue07.TabIndex = 3
        Me.txtValue07.TabStop = False
        Me.txtValue07.Text = "0"
        Me.txtValue07.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label15
        '
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label15.Font = New System.Drawing.Font("B Titr", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label15.Location = New System.Drawing.Point(753, 1)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(36, 28)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "7"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl06
        '
        Me.pnl06.Controls.Add(Me.ac06)
        Me.pnl06.Controls.Add(Me.cb06)
        Me.pnl06.Controls.Add(Me.txtPercent06)
        Me.pnl06.Controls.Add(Me.txtValue06)
        Me.pnl06.Controls.Add(Me.Label10)
        Me.pnl06.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl06.Location = New System.Drawing.Point(0, 150)
        Me.pnl06.Name = "pnl06"
        Me.pnl06.Padding = New System.Windows.Forms.Padding(1)
        Me.pnl06.Size = New System.Drawing.Size(790, 30)
        Me.pnl06.TabIndex = 6
        '
        'ac06
        '
        Me.ac06.AccTotal = Nothing
        Me.ac06.AccType = -1
        Me.ac06.BackColor = System.Drawing.SystemColors.Control
        Me.ac06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ac06.CodeType = AccWin.AccTools.AccTypes.CodeTypes.کل
        Me.ac06.CommType = AccWin.AccTools.AccTypes.CommitteeType1.کمیته_انتظامی
        Me.ac06.ControlIDs = Nothing
        Me.ac06.Detail1IDs = Nothing
        Me.ac06.Detail2IDs = Nothing
        Me.ac06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ac06.Location = New System.Drawing.Point(253, 1)
        Me.ac06.Name = "ac06"
        Me.ac06.ReadOnly = False
        Me.ac06.Remaider = New Decimal(New Integer() {12345, 0, 0, 0})
        Me.ac06.RemaiderLabel = "مانده:"
        Me.ac06.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ac06.SelectedRow = Nothing
        Me.ac06.SelectionLevel = 0
        Me.ac06.SelectLeaf = False
        Me.ac06.ShowList = True
        Me.ac06.ShowRemainder = False
        Me.ac06.Size = New System.Drawing.Size(430, 28)
        Me.ac06.TabIndex = 2
        Me.ac06.TotalIDs = Nothing
        '
        'cb06
        '
        Me.cb06.Dock = System.Windows.Forms.DockStyle.Left
        Me.cb06.FormattingEnabled = True
        Me.cb06.Items.AddRange(New Object() {"مانده", "بدهكار", "بستانكار"})
        Me.cb06.Location = New System.Drawing.Point(163, 1)
        Me.cb06.Name = "cb06"
        Me.cb06.Size = New System.Drawing.Size(90, 27)
        Me.cb06.TabIndex = 5
        Me.cb06.Text = "مانده"
        '
        'txtPercent06
        '
        Me.txtPercent06.Dock = System.Windows.Forms.DockStyle.Right
        Me.txtPercent06.Location = New System.Drawing.Point(683, 1)
        Me.txtPercent06.MaxLength = 8
        Me.txtPercent06.Name = "txtPercent06"
        Me.txtPercent06.Size = New System.Drawing.Size(70, 27)
        Me.txtPercent06.TabIndex = 1
        Me.txtPercent06.Text = "0"
        Me.txtPercent06.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtValue06
        '
        Me.txtValue06.Dock = System.Windows.Forms.DockStyle.Left
        Me.txtValue06.Location = New System.Drawing.Point(1, 1)
        Me.txtValue06.MaxLength = 18
        Me.txtValue06.Name = "txtValue06"
        Me.txtValue06.ReadOnly = True
        Me.txtValue06.Size = New System.Drawing.Size(162, 27)
        Me.txtValue06.TabIndex = 3
        Me.txtValue06.TabStop = False
        Me.txtValue06.Text = "0"
        Me.txtValue06.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label10
        '
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label10.Font = New System.Drawing.Font("B Titr", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label10.Location = New System.Drawing.Point(753, 1)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(36, 28)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "6"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl05
        '
        Me.pnl05.Controls.Add(Me.ac05)
        Me.pnl05.Controls.Add(Me.cb05)
        Me.pnl05.Controls.Add(Me.txtPercent05)
        Me.pnl05.Controls.Add(Me.txtValue05)
        Me.pnl05.Controls.Add(Me.Label8)
        Me.pnl05.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl05.Location = New System.Drawing.Point(0, 120)
        Me.pnl05.Name = "pnl05"
        Me.pnl05.Padding = New System.Windows.Forms.Padding(1)
        Me.pnl05.Size = New System.Drawing.Size(790, 30)
        Me.pnl05.TabIndex = 5
        '
        'ac05
        '
        Me.ac05.AccTotal = Nothing
        Me.ac05.AccType = -1
        Me.ac05.BackColor = System.Drawing.SystemColors.Control
        Me.ac05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ac05.CodeType = AccWin.AccTools.AccTypes.CodeTypes.کل
        Me.ac05.CommType = AccWin.AccTools.AccTypes.CommitteeType1.کمیته_انتظامی
        Me.ac05.ControlIDs = Nothing
        Me.ac05.Detail1IDs = Nothing
        Me.ac05.Detail2IDs = Nothing
        Me.ac05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ac05.Location = New System.Drawing.Point(253, 1)
        Me.ac05.Name = "ac05"
        Me.ac05.ReadOnly = False
        Me.ac05.Remaider = New Decimal(New Integer() {12345, 0, 0, 0})
        Me.ac05.RemaiderLabel = "مانده:"
        Me.ac05.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ac05.SelectedRow = Nothing
        Me.ac05.SelectionLevel = 0
        Me.ac05.SelectLeaf = False
        Me.ac05.ShowList = True
        Me.ac05.ShowRemainder = False
        Me.ac05.Size = New System.Drawing.Size(430, 28)
        Me.ac05.TabIndex = 2
        Me.ac05.TotalIDs = Nothing
        '
        'cb05
        '
        Me.cb05.Dock = System.Windows.Forms.DockStyle.Left
        Me.cb05.FormattingEnabled = True
        Me.cb05.Items.AddRange(New Object() {"مانده", "بدهكار", "بستانكار"})
        Me.cb05.Location = New System.Drawing.Point(163, 1)
        Me.cb05.Name = "cb05"
        Me.cb05.Size = New System.Drawing.Size(90, 27)
        Me.cb05.TabIndex = 5
        Me.cb05.Text = "مانده"
        '
        'txtPercent05
        '
        Me.txtPercent05.Dock = System.Windows.Forms.DockStyle.Right
        Me.txtPercent05.Location = New System.Drawing.Point(683, 1)
        Me.txtPercent05.MaxLength = 8
        Me.txtPercent05.Name = "txtPercent05"
        Me.txtPercent05.Size = New System.Drawing.Size(70, 27)
        Me.txtPercent05.TabIndex = 1
        Me.txtPercent05.Text = "0"
        Me.txtPercent05.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtValue05
        '
        Me.txtValue05.Dock = System.Windows.Forms.DockStyle.Left
        Me.txtValue05.Location = New System.Drawing.Point(1, 1)
        Me.txtValue05.MaxLength = 18
        Me.txtValue05.Name = "txtValue05"
        Me.txtValue05.ReadOnly = True
        Me.txtValue05.Size = New System.Drawing.Size(162, 27)
        Me.txtValue05.TabIndex = 3
        Me.txtValue05.TabStop = False
        Me.txtValue05.Text = "0"
        Me.txtValue05.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label8.Font = New System.Drawing.Font("B Titr", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label8.Location = New System.Drawing.Point(753, 1)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(36, 28)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "5"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl04
        '
        Me.pnl04.Controls.Add(Me.ac04)
        Me.pnl04.Controls.Add(Me.cb04)
        Me.pnl04.Controls.Add(Me.txtPercent04)
        Me.pnl04.Controls.Add(Me.txtValue04)
        Me.pnl04.Controls.Add(Me.Label6)
        Me.pnl04.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl04.Location = New System.Drawing.Point(0, 90)
        Me.pnl04.Name = "pnl04"
        Me.pnl04.Padding = New System.Windows.Forms.Padding(1)
        Me.pnl04.Size = New System.Drawing.Size(790, 30)
        Me.pnl04.TabIndex = 4
        '
        'ac04
        '
        Me.ac04.AccTotal = Nothing
        Me.ac04.AccType = -1
        Me.ac04.BackColor = System.Drawing.SystemColors.Control
        Me.ac04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ac04.CodeType = AccWin.AccTools.AccTypes.CodeTypes.کل
        Me.ac04.CommType = AccWin.AccTools.AccTypes.CommitteeType1.کمیته_انتظامی
        Me.ac04.ControlIDs = Nothing
        Me.ac04.Detail1IDs = Nothing
        Me.ac04.Detail2IDs = Nothing
        Me.ac04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ac04.Location = New System.Drawing.Point(253, 1)
        Me.ac04.Name = "ac04"
        Me.ac04.ReadOnly = False
        Me.ac04.Remaider = New Decimal(New Integer() {12345, 0, 0, 0})
        Me.ac04.RemaiderLabel = "مانده:"
        Me.ac04.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ac04.SelectedRow = Nothing
        Me.ac04.SelectionLevel = 0
        Me.ac04.SelectLeaf = False
        Me.ac04.ShowList = True
        Me.ac04.ShowRemainder = False
        Me.ac04.Size = New System.Drawing.Size(430, 28)
        Me.ac04.TabIndex = 2
        Me.ac04.TotalIDs = Nothing
        '
        'cb04
        '
        Me.cb04.Dock = System.Windows.Forms.DockStyle.Left
        Me.cb04.FormattingEnabled = True
        Me.cb04.Items.AddRange(New Object() {"مانده", "بدهكار", "بستانكار"})
        Me.cb04.Location = New System.Drawing.Point(163, 1)
        Me.cb04.Name = "cb04"
        Me.cb04.Size = New System.Drawing.Size(90, 27)
        Me.cb04.TabIndex = 5
        Me.cb04.Text = "مانده"
        '
        'txtPercent04
        '
        Me.txtPercent04.Dock = System.Windows.Forms.DockStyle.Right
        Me.txtPercent04.Location = New System.Drawing.Point(683, 1)
        Me.txtPercent04.MaxLength = 8
        Me.txtPercent04.Name = "txtPercent04"
        Me.txtPercent04.Size = New System.Drawing.Size(70, 27)
        Me.txtPercent04.TabIndex = 1
        Me.txtPercent04.Text = "0"
        Me.txtPercent04.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtValue04
        '
        Me.txtValue04.Dock = System.Windows.Forms.DockStyle.Left
        Me.txtValue04.Location = New System.Drawing.Point(1, 1)
        Me.txtValue04.MaxLength = 18
        Me.txtValue04.Name = "txtValue04"
        Me.txtValue04.ReadOnly = True
        Me.txtValue04.Size = New System.Drawing.Size(162, 27)
        Me.txtValue04.TabIndex = 3
        Me.txtValue04.TabStop = False
        Me.txtValue04.Text = "0"
        Me.txtValue04.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label6.Font = New System.Drawing.Font("B Titr", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.Location = New System.Drawing.Point(753, 1)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(36, 28)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "4"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel03
        '
        Me.Panel03.Controls.Add(Me.ac03)
        Me.Panel03.Controls.Add(Me.cb03)
        Me.Panel03.Controls.Add(Me.txtPercent03)
        Me.Panel03.Controls.Add(Me.txtValue03)
        Me.Panel03.Controls.Add(Me.Label4)
        Me.Panel03.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel03.Location = New System.Drawing.Point(0, 60)
        Me.Panel03.Name = "Panel03"
        Me.Panel03.Padding = New System.Windows.Forms.Padding(1)
        Me.Panel03.Size = New System.Drawing.Size(790, 30)
        Me.Panel03.TabIndex = 3
        '
        'ac03
        '
        Me.ac03.AccTotal = Nothing
        Me.ac03.AccType = -1
        Me.ac03.BackColor = System.Drawing.SystemColors.Control
        Me.ac03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ac03.CodeType = AccWin.AccTools.AccTypes.CodeTypes.کل
        Me.ac03.CommType = AccWin.AccTools.AccTypes.CommitteeType1.کمیته_انتظامی
        Me.ac03.ControlIDs = Nothing
        Me.ac03.Detail1IDs = Nothing
        Me.ac03.Detail2IDs = Nothing
        Me.ac03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ac03.Location = New System.Drawing.Point(253, 1)
        Me.ac03.Name = "ac03"
        Me.ac03.ReadOnly = False
        Me.ac03.Remaider = New Decimal(New Integer() {12345, 0, 0, 0})
        Me.ac03.RemaiderLabel = "مانده:"
        Me.ac03.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ac03.SelectedRow = Nothing
        Me.ac03.SelectionLevel = 0
        Me.ac03.SelectLeaf = False
        Me.ac03.ShowList = True
        Me.ac03.ShowRemainder = False
        Me.ac03.Size = New System.Drawing.Size(430, 28)
        Me.ac03.TabIndex = 2
        Me.ac03.TotalIDs = Nothing
        '
        'cb03
        '
        Me.cb03.Dock = System.Windows.Forms.DockStyle.Left
        Me.cb03.FormattingEnabled = True
        Me.cb03.Items.AddRange(New Object() {"مانده", "بدهكار", "بستانكار"})
        Me.cb03.Location = New System.Drawing.Point(163, 1)
        Me.cb03.Name = "cb03"
        Me.cb03.Size = New System.Drawing.Size(90, 27)
        Me.cb03.TabIndex = 5
        Me.cb03.Text = "مانده"
        '
        'txtPercent03
        '
        Me.txtPercent03.Dock = System.Windows.Forms.DockStyle.Right
        Me.txtPercent03.Location = New System.Drawing.Point(683, 1)
        Me.txtPercent03.MaxLength = 8
        Me.txtPercent03.Name = "txtPercent03"
        Me.txtPercent03.Size = New System.Drawing.Size(70, 27)
        Me.txtPercent03.TabIndex = 1
        Me.txtPercent03.Text = "0"
        Me.txtPercent03.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtValue03
        '
        Me.txtValue03.Dock = System.Windows.Forms.DockStyle.Left
        Me.txtValue03.Location = New System.Drawing.Point(1, 1)
        Me.txtValue03.MaxLength = 18
        Me.txtValue03.Name = "txtValue03"
        Me.txtValue03.ReadOnly = True
        Me.txtValue03.Size = New System.Drawing.Size(162, 27)
        Me.txtValue03.TabIndex = 3
        Me.txtValue03.TabStop = False
        Me.txtValue03.Text = "0"
        Me.txtValue03.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label4.Font = New System.Drawing.Font("B Titr", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.Location = New System.Drawing.Point(753, 1)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 28)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "3"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.txtTitle)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(2, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(1)
        Me.Panel1.Size = New System.Drawing.Size(790, 34)
        Me.Panel1.TabIndex = 5
        '
        'txtTitle
        '
        Me.txtTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitle.Location = New System.Drawing.Point(4, 3)
        Me.txtTitle.MaxLength = 100
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Size = New System.Drawing.Size(710, 27)
        Me.txtTitle.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.Font = New System.Drawing.Font("B Titr", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.Location = New System.Drawing.Point(712, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(74, 27)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "عـنـوان:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DefineComputedAccount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(794, 568)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.pnlKeys)
        Me.Controls.Add(Me.lblSum)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Name = "DefineComputedAccount"
        Me.Padding = New System.Windows.Forms.Padding(2, 1, 2, 3)
        Me.Text = "تعریف ریز  مانده‌های خاص"
        Me.pnlKeys.ResumeLayout(False)
        Me.pnl01.ResumeLayout(False)
        Me.pnl01.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.pnl02.ResumeLayout(False)
        Me.pnl02.PerformLayout()
        Me.pnlMain.ResumeLayout(False)
        Me.pbl14.ResumeLayout(False)
        Me.pbl14.PerformLayout()
        Me.pnl13.ResumeLayout(False)
        Me.pnl13.PerformLayout()
        Me.pnl12.ResumeLayout(False)
        Me.pnl12.PerformLayout()
        Me.pnl11.ResumeLayout(False)
        Me.pnl11.PerformLayout()
        Me.pnl10.ResumeLayout(False)
        Me.pnl10.PerformLayout()
        Me.pnl09.ResumeLayout(False)
        Me.pnl09.PerformLayout()
        Me.pnl08.ResumeLayout(False)
        Me.pnl08.PerformLayout()
        Me.pnl07.ResumeLayout(False)
        Me.pnl07.PerformLayout()
        Me.pnl06.ResumeLayout(False)
        Me.pnl06.PerformLayout()
        Me.pnl05.ResumeLayout(False)
        Me.pnl05.PerformLayout()
        Me.pnl04.ResumeLayout(False)
        Me.pnl04.PerformLayout()
        Me.Panel03.ResumeLayout(False)
        Me.Panel03.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pnlKeys As System.Windows.Forms.Panel
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblSum As FenletorLib.AccRialLabel
    Friend WithEvents pnl01 As System.Windows.Forms.Panel
    Friend WithEvents ac01 As AccWin.AccTools.AccAccountFull
    Friend WithEvents txtValue01 As FenletorLib.AccNumber2
    Friend WithEvents Label01 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents pnl02 As System.Windows.Forms.Panel
    Friend WithEvents ac02 As AccWin.AccTools.AccAccountFull
    Friend WithEvents txtValue02 As FenletorLib.AccNumber2
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents pbl14 As System.Windows.Forms.Panel
    Friend WithEvents ac14 As AccWin.AccTools.AccAccountFull
    Friend WithEvents txtValue14 As FenletorLib.AccNumber2
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents pnl13 As System.Windows.Forms.Panel
    Friend WithEvents ac13 As AccWin.AccTools.AccAccountFull
    Friend WithEvents txtValue13 As FenletorLib.AccNumber2
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents pnl12 As System.Windows.Forms.Panel
    Friend WithEvents ac12 As AccWin.AccTools.AccAccountFull
    Friend WithEvents txtValue12 As FenletorLib.AccNumber2
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents pnl11 As System.Windows.Forms.Panel
    Friend WithEvents ac11 As AccWin.AccTools.AccAccountFull
    Friend WithEvents txtValue11 As FenletorLib.AccNumber2
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents pnl10 As System.Windows.Forms.Panel
    Friend WithEvents ac10 As AccWin.AccTools.AccAccountFull
    Friend WithEvents txtValue10 As FenletorLib.AccNumber2
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents pnl09 As System.Windows.Forms.Panel
    Friend WithEvents ac09 As AccWin.AccTools.AccAccountFull
    Friend WithEvents txtValue09 As FenletorLib.AccNumber2
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents pnl08 As System.Windows.Forms.Panel
    Friend WithEvents ac08 As AccWin.AccTools.AccAccountFull
    Friend WithEvents txtValue08 As FenletorLib.AccNumber2
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents pnl07 As System.Windows.Forms.Panel
    Friend WithEvents ac07 As AccWin.AccTools.AccAccountFull
    Friend WithEvents txtValue07 As FenletorLib.AccNumber2
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents pnl06 As System.Windows.Forms.Panel
    Friend WithEvents ac06 As AccWin.AccTools.AccAccountFull
    Friend WithEvents txtValue06 As FenletorLib.AccNumber2
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents pnl05 As System.Windows.Forms.Panel
    Friend WithEvents ac05 As AccWin.AccTools.AccAccountFull
    Friend WithEvents txtValue05 As FenletorLib.AccNumber2
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents pnl04 As System.Windows.Forms.Panel
    Friend WithEvents ac04 As AccWin.AccTools.AccAccountFull
    Friend WithEvents txtValue04 As FenletorLib.AccNumber2
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel03 As System.Windows.Forms.Panel
    Friend WithEvents ac03 As AccWin.AccTools.AccAccountFull
    Friend WithEvents txtValue03 As FenletorLib.AccNumber2
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnAddControl As System.Windows.Forms.Button
    Friend WithEvents txtPercent01 As FenletorLib.AccNumber2
    Friend WithEvents txtPercent02 As FenletorLib.AccNumber2
    Friend WithEvents txtPercent07 As FenletorLib.AccNumber2
    Friend WithEvents txtPercent06 As FenletorLib.AccNumber2
    Friend WithEvents txtPercent05 As FenletorLib.AccNumber2
    Friend WithEvents txtPercent04 As FenletorLib.AccNumber2
    Friend WithEvents txtPercent03 As FenletorLib.AccNumber2
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtPercent14 As FenletorLib.AccNumber2
    Friend WithEvents txtPercent13 As FenletorLib.AccNumber2
    Friend WithEvents txtPercent12 As FenletorLib.AccNumber2
    Friend WithEvents txtPercent11 As FenletorLib.AccNumber2
    Friend WithEvents txtPercent10 As FenletorLib.AccNumber2
    Friend WithEvents txtPercent09 As FenletorLib.AccNumber2
    Friend WithEvents txtPercent08 As FenletorLib.AccNumber2
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtTitle As System.Windows.Forms.TextBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents cb01 As System.Windows.Forms.ComboBox
    Friend WithEvents cb02 As System.Windows.Forms.ComboBox
    Friend WithEvents cb14 As System.Windows.Forms.ComboBox
    Friend WithEvents cb13 As System.Windows.Forms.ComboBox
    Friend WithEvents cb12 As System.Windows.Forms.ComboBox
    Friend WithEvents cb11 As System.Windows.Forms.ComboBox
    Friend WithEvents cb10 As System.Windows.Forms.ComboBox
    Friend WithEvents cb09 As System.Windows.Forms.ComboBox
    Friend WithEvents cb08 As System.Windows.Forms.ComboBox
    Friend WithEvents cb07 As System.Windows.Forms.ComboBox
    Friend WithEvents cb06 As System.Windows.Forms.ComboBox
    Friend WithEvents cb05 As System.Windows.Forms.ComboBox
    Friend WithEvents cb04 As System.Windows.Forms.ComboBox
    Friend WithEvents cb03 As System.Windows.Forms.ComboBox
End Class
