<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AccountInfo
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
        Me.acAccount = New AccWin.AccTools.AccAccountFull()
        Me.txtCredit = New FenletorLib.AccCurrency()
        Me.txtDebit = New FenletorLib.AccCurrency()
        Me.Label = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblRem1 = New System.Windows.Forms.Label()
        Me.lblRem = New System.Windows.Forms.Label()
        Me.txtRem = New FenletorLib.AccCurrency()
        Me.txtBuyMean = New FenletorLib.AccCurrency()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtSellMean = New FenletorLib.AccCurrency()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblSellMean = New System.Windows.Forms.Label()
        Me.lblBuyMean = New System.Windows.Forms.Label()
        Me.txtSellMean2 = New FenletorLib.AccCurrency()
        Me.txtBuyMean2 = New FenletorLib.AccCurrency()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtGoods = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblRem2 = New System.Windows.Forms.Label()
        Me.lblRem12 = New System.Windows.Forms.Label()
        Me.txtDebit2 = New FenletorLib.AccCurrency()
        Me.txtCredit2 = New FenletorLib.AccCurrency()
        Me.txtRem2 = New FenletorLib.AccCurrency()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(626, 12)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 30)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "در مجموع:"
        '
        'acAccount
        '
        Me.acAccount.AccTotal = Nothing
        Me.acAccount.AccType = CType(-1, Short)
        Me.acAccount.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.acAccount.AutohideButtons = False
        Me.acAccount.BackColor = System.Drawing.SystemColors.Control
        Me.acAccount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.acAccount.CodeType = AccWin.AccTools.AccTypes.CodeTypes.Total
        Me.acAccount.CommType = AccWin.AccTools.AccTypes.CommitteeType1.NotShow
        Me.acAccount.ControlIDs = Nothing
        Me.acAccount.Detail1IDs = Nothing
        Me.acAccount.Detail2IDs = Nothing
        Me.acAccount.Font = New System.Drawing.Font("B Nazanin", 14.25!, System.Drawing.FontStyle.Bold)
        Me.acAccount.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.acAccount.Location = New System.Drawing.Point(9, 8)
        Me.acAccount.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.acAccount.Name = "acAccount"
        Me.acAccount.ReadOnly = True
        Me.acAccount.Remaider = New Decimal(New Integer() {12345, 0, 0, 0})
        Me.acAccount.RemaiderLabel = "مانده:"
        Me.acAccount.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.acAccount.SelectedRow = Nothing
        Me.acAccount.SelectionLevel = 0
        Me.acAccount.SelectLeaf = False
        Me.acAccount.SellectType = AccWin.AccTools.AccTypes.AccSellectType.NotSelected
        Me.acAccount.ShowList = True
        Me.acAccount.ShowRemainder = False
        Me.acAccount.ShowSellectType = False
        Me.acAccount.Size = New System.Drawing.Size(614, 38)
        Me.acAccount.TabIndex = 1
        Me.acAccount.TotalIDs = Nothing
        '
        'txtCredit
        '
        Me.txtCredit.AllowNegative = False
        Me.txtCredit.AllowThousands = True
        Me.txtCredit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCredit.BackColor = System.Drawing.Color.GhostWhite
        Me.txtCredit.Location = New System.Drawing.Point(156, 97)
        Me.txtCredit.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtCredit.MaxLength = 15
        Me.txtCredit.Name = "txtCredit"
        Me.txtCredit.ReadOnly = True
        Me.txtCredit.Size = New System.Drawing.Size(218, 38)
        Me.txtCredit.TabIndex = 6
        Me.txtCredit.Text = "0"
        Me.txtCredit.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtDebit
        '
        Me.txtDebit.AllowNegative = False
        Me.txtDebit.AllowThousands = True
        Me.txtDebit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDebit.BackColor = System.Drawing.Color.GhostWhite
        Me.txtDebit.Location = New System.Drawing.Point(489, 97)
        Me.txtDebit.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtDebit.MaxLength = 15
        Me.txtDebit.Name = "txtDebit"
        Me.txtDebit.ReadOnly = True
        Me.txtDebit.Size = New System.Drawing.Size(218, 38)
        Me.txtDebit.TabIndex = 4
        Me.txtDebit.Text = "0"
        Me.txtDebit.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label
        '
        Me.Label.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label.AutoSize = True
        Me.Label.Location = New System.Drawing.Point(378, 101)
        Me.Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label.Name = "Label"
        Me.Label.Size = New System.Drawing.Size(108, 30)
        Me.Label.TabIndex = 5
        Me.Label.Text = "واحد بدهكار و "
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 101)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(142, 30)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "واحد بستانكار است."
        '
        'lblRem1
        '
        Me.lblRem1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRem1.AutoSize = True
        Me.lblRem1.Location = New System.Drawing.Point(379, 146)
        Me.lblRem1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblRem1.Name = "lblRem1"
        Me.lblRem1.Size = New System.Drawing.Size(119, 30)
        Me.lblRem1.TabIndex = 8
        Me.lblRem1.Text = "مانده این حساب"
        '
        'lblRem
        '
        Me.lblRem.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRem.AutoSize = True
        Me.lblRem.Location = New System.Drawing.Point(9, 146)
        Me.lblRem.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblRem.Name = "lblRem"
        Me.lblRem.Size = New System.Drawing.Size(142, 30)
        Me.lblRem.TabIndex = 10
        Me.lblRem.Text = "واحد بستانكار است."
        '
        'txtRem
        '
        Me.txtRem.AllowNegative = False
        Me.txtRem.AllowThousands = True
        Me.txtRem.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRem.BackColor = System.Drawing.Color.GhostWhite
        Me.txtRem.Location = New System.Drawing.Point(156, 142)
        Me.txtRem.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtRem.MaxLength = 15
        Me.txtRem.Name = "txtRem"
        Me.txtRem.ReadOnly = True
        Me.txtRem.Size = New System.Drawing.Size(218, 38)
        Me.txtRem.TabIndex = 9
        Me.txtRem.Text = "0"
        Me.txtRem.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtBuyMean
        '
        Me.txtBuyMean.AllowNegative = False
        Me.txtBuyMean.AllowThousands = True
        Me.txtBuyMean.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBuyMean.BackColor = System.Drawing.Color.GhostWhite
        Me.txtBuyMean.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtBuyMean.Location = New System.Drawing.Point(366, 9)
        Me.txtBuyMean.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtBuyMean.MaxLength = 15
        Me.txtBuyMean.Name = "txtBuyMean"
        Me.txtBuyMean.ReadOnly = True
        Me.txtBuyMean.Size = New System.Drawing.Size(218, 38)
        Me.txtBuyMean.TabIndex = 1
        Me.txtBuyMean.Text = "0"
        Me.txtBuyMean.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(19, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(584, 13)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(149, 30)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "میانگین قیمت خرید:"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(19, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(584, 58)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(154, 30)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "میانگین قیمت فروش:"
        '
        'txtSellMean
        '
        Me.txtSellMean.AllowNegative = False
        Me.txtSellMean.AllowThousands = True
        Me.txtSellMean.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSellMean.BackColor = System.Drawing.Color.GhostWhite
        Me.txtSellMean.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtSellMean.Location = New System.Drawing.Point(366, 54)
        Me.txtSellMean.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtSellMean.MaxLength = 15
        Me.txtSellMean.Name = "txtSellMean"
        Me.txtSellMean.ReadOnly = True
        Me.txtSellMean.Size = New System.Drawing.Size(218, 38)
        Me.txtSellMean.TabIndex = 6
        Me.txtSellMean.Text = "0"
        Me.txtSellMean.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.Controls.Add(Me.txtSellMean)
        Me.Panel1.Controls.Add(Me.txtBuyMean)
        Me.Panel1.Controls.Add(Me.lblSellMean)
        Me.Panel1.Controls.Add(Me.lblBuyMean)
        Me.Panel1.Controls.Add(Me.txtSellMean2)
        Me.Panel1.Controls.Add(Me.txtBuyMean2)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 311)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(734, 100)
        Me.Panel1.TabIndex = 12
        '
        'lblSellMean
        '
        Me.lblSellMean.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSellMean.AutoSize = True
        Me.lblSellMean.ForeColor = System.Drawing.Color.Navy
        Me.lblSellMean.Location = New System.Drawing.Point(243, 58)
        Me.lblSellMean.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSellMean.Name = "lblSellMean"
        Me.lblSellMean.Size = New System.Drawing.Size(77, 30)
        Me.lblSellMean.TabIndex = 8
        Me.lblSellMean.Text = "واحد دوم:"
        '
        'lblBuyMean
        '
        Me.lblBuyMean.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBuyMean.AutoSize = True
        Me.lblBuyMean.ForeColor = System.Drawing.Color.Navy
        Me.lblBuyMean.Location = New System.Drawing.Point(243, 13)
        Me.lblBuyMean.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblBuyMean.Name = "lblBuyMean"
        Me.lblBuyMean.Size = New System.Drawing.Size(77, 30)
        Me.lblBuyMean.TabIndex = 3
        Me.lblBuyMean.Text = "واحد دوم:"
        '
        'txtSellMean2
        '
        Me.txtSellMean2.AllowNegative = False
        Me.txtSellMean2.AllowThousands = True
        Me.txtSellMean2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSellMean2.BackColor = System.Drawing.Color.GhostWhite
        Me.txtSellMean2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtSellMean2.Location = New System.Drawing.Point(25, 54)
        Me.txtSellMean2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtSellMean2.MaxLength = 15
        Me.txtSellMean2.Name = "txtSellMean2"
        Me.txtSellMean2.ReadOnly = True
        Me.txtSellMean2.Size = New System.Drawing.Size(218, 38)
        Me.txtSellMean2.TabIndex = 9
        Me.txtSellMean2.Text = "0"
        Me.txtSellMean2.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtBuyMean2
        '
        Me.txtBuyMean2.AllowNegative = False
        Me.txtBuyMean2.AllowThousands = True
        Me.txtBuyMean2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBuyMean2.BackColor = System.Drawing.Color.GhostWhite
        Me.txtBuyMean2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtBuyMean2.Location = New System.Drawing.Point(25, 9)
        Me.txtBuyMean2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtBuyMean2.MaxLength = 15
        Me.txtBuyMean2.Name = "txtBuyMean2"
        Me.txtBuyMean2.ReadOnly = True
        Me.txtBuyMean2.Size = New System.Drawing.Size(218, 38)
        Me.txtBuyMean2.TabIndex = 4
        Me.txtBuyMean2.Text = "0"
        Me.txtBuyMean2.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(19, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(321, 58)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(41, 30)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "ریال"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(19, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(321, 13)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 30)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "ریال"
        '
        'txtGoods
        '
        Me.txtGoods.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGoods.BackColor = System.Drawing.SystemColors.Control
        Me.txtGoods.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.txtGoods.Location = New System.Drawing.Point(9, 50)
        Me.txtGoods.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtGoods.Name = "txtGoods"
        Me.txtGoods.ReadOnly = True
        Me.txtGoods.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtGoods.Size = New System.Drawing.Size(613, 38)
        Me.txtGoods.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(626, 55)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 30)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "بابت:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.lblRem2)
        Me.GroupBox1.Controls.Add(Me.lblRem12)
        Me.GroupBox1.Controls.Add(Me.txtDebit2)
        Me.GroupBox1.Controls.Add(Me.txtCredit2)
        Me.GroupBox1.Controls.Add(Me.txtRem2)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 173)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox1.Size = New System.Drawing.Size(721, 135)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "واحد دوم:"
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("B Nazanin", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label11.Location = New System.Drawing.Point(393, 42)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(92, 26)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "واحد بدهكار و "
        '
        'lblRem2
        '
        Me.lblRem2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRem2.AutoSize = True
        Me.lblRem2.Font = New System.Drawing.Font("B Nazanin", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblRem2.Location = New System.Drawing.Point(44, 89)
        Me.lblRem2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblRem2.Name = "lblRem2"
        Me.lblRem2.Size = New System.Drawing.Size(121, 26)
        Me.lblRem2.TabIndex = 3
        Me.lblRem2.Text = "واحد بستانكار است."
        '
        'lblRem12
        '
        Me.lblRem12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRem12.AutoSize = True
        Me.lblRem12.Font = New System.Drawing.Font("B Nazanin", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblRem12.Location = New System.Drawing.Point(391, 89)
        Me.lblRem12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblRem12.Name = "lblRem12"
        Me.lblRem12.Size = New System.Drawing.Size(102, 26)
        Me.lblRem12.TabIndex = 4
        Me.lblRem12.Text = "مانده این حساب"
        '
        'txtDebit2
        '
        Me.txtDebit2.AllowNegative = False
        Me.txtDebit2.AllowThousands = True
        Me.txtDebit2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDebit2.BackColor = System.Drawing.Color.GhostWhite
        Me.txtDebit2.Location = New System.Drawing.Point(489, 39)
        Me.txtDebit2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtDebit2.MaxLength = 15
        Me.txtDebit2.Name = "txtDebit2"
        Me.txtDebit2.ReadOnly = True
        Me.txtDebit2.Size = New System.Drawing.Size(218, 38)
        Me.txtDebit2.TabIndex = 0
        Me.txtDebit2.Text = "0"
        Me.txtDebit2.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtCredit2
        '
        Me.txtCredit2.AllowNegative = False
        Me.txtCredit2.AllowThousands = True
        Me.txtCredit2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCredit2.BackColor = System.Drawing.Color.GhostWhite
        Me.txtCredit2.Location = New System.Drawing.Point(170, 39)
        Me.txtCredit2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtCredit2.MaxLength = 15
        Me.txtCredit2.Name = "txtCredit2"
        Me.txtCredit2.ReadOnly = True
        Me.txtCredit2.Size = New System.Drawing.Size(218, 38)
        Me.txtCredit2.TabIndex = 2
        Me.txtCredit2.Text = "0"
        Me.txtCredit2.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtRem2
        '
        Me.txtRem2.AllowNegative = False
        Me.txtRem2.AllowThousands = True
        Me.txtRem2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRem2.BackColor = System.Drawing.Color.GhostWhite
        Me.txtRem2.Location = New System.Drawing.Point(169, 83)
        Me.txtRem2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtRem2.MaxLength = 15
        Me.txtRem2.Name = "txtRem2"
        Me.txtRem2.ReadOnly = True
        Me.txtRem2.Size = New System.Drawing.Size(219, 38)
        Me.txtRem2.TabIndex = 5
        Me.txtRem2.Text = "0"
        Me.txtRem2.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("B Nazanin", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label12.Location = New System.Drawing.Point(44, 45)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(121, 26)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "واحد بستانكار است."
        '
        'AccountInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(13.0!, 30.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(734, 411)
        Me.Controls.Add(Me.lblRem1)
        Me.Controls.Add(Me.lblRem)
        Me.Controls.Add(Me.txtRem)
        Me.Controls.Add(Me.txtGoods)
        Me.Controls.Add(Me.txtCredit)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtDebit)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.acAccount)
        Me.Controls.Add(Me.Label)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("B Nazanin", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(6)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AccountInfo"
        Me.Text = " مشخصات کالا"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents acAccount As AccWin.AccTools.AccAccountFull
    Friend WithEvents txtCredit As FenletorLib.AccCurrency
    Friend WithEvents txtDebit As FenletorLib.AccCurrency
    Friend WithEvents Label As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblRem1 As System.Windows.Forms.Label
    Friend WithEvents lblRem As System.Windows.Forms.Label
    Friend WithEvents txtRem As FenletorLib.AccCurrency
    Friend WithEvents txtBuyMean As FenletorLib.AccCurrency
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtSellMean As FenletorLib.AccCurrency
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtGoods As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblRem12 As System.Windows.Forms.Label
    Friend WithEvents txtCredit2 As FenletorLib.AccCurrency
    Friend WithEvents txtDebit2 As FenletorLib.AccCurrency
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblRem2 As System.Windows.Forms.Label
    Friend WithEvents txtRem2 As FenletorLib.AccCurrency
    Friend WithEvents txtSellMean2 As FenletorLib.AccCurrency
    Friend WithEvents txtBuyMean2 As FenletorLib.AccCurrency
    Friend WithEvents lblSellMean As System.Windows.Forms.Label
    Friend WithEvents lblBuyMean As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
