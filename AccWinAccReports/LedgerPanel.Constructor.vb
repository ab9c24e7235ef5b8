' Sets up a ledger report panel's filter controls from shared application config during
' construction. Date inputs take the company's TarikhMask and TarikhShamsi values, and tabs are
' removed when their features are off. Cost-center and project panels are shown according to
' DefDocument flags, and their captions are built from the configured names. Everything after
' InitializeComponent relies on the controls it creates.
Imports AccWin.AccTools

Partial Public Class LedgerPanel
    Inherits AccWin.AccTools.BaseForm
    Public DoNext As Boolean = False
    Public FocusAccount As Boolean = True
    ''' <summary>
    ''' Field initializers run before the constructor body, so each panel gets its own
    ''' SelectAccounts instance.
    ''' </summary>
    Public AccForm As New AccTools.SelectAccounts

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Only txtDateTo's mask is compared, so the five date controls are updated together or not
        ' at all. A control whose mask differs while txtDateTo already matches is left unchanged.
        If txtDateTo.Mask <> SharedData.AppConfig.Company.TarikhMask Then
            txtDateTo.IsShamsi = SharedData.AppConfig.Company.TarikhShamsi
            txtDateTo.Mask = SharedData.AppConfig.Company.TarikhMask
            txtDateFrom.IsShamsi = SharedData.AppConfig.Company.TarikhShamsi
            txtDateFrom.Mask = SharedData.AppConfig.Company.TarikhMask
            txtDateNow.IsShamsi = SharedData.AppConfig.Company.TarikhShamsi
            txtDateNow.Mask = SharedData.AppConfig.Company.TarikhMask
            txtEndDateFrom.IsShamsi = SharedData.AppConfig.Company.TarikhShamsi
            txtEndDateFrom.Mask = SharedData.AppConfig.Company.TarikhMask
            txtEndDateTo.IsShamsi = SharedData.AppConfig.Company.TarikhShamsi
            txtEndDateTo.Mask = SharedData.AppConfig.Company.TarikhMask
            txtDateNow.Text = ""
        End If
        ' The tpUnit tab exists only when combined reports are enabled.
        If Not AccToolsSettings.UseCombinedReports Then
            tcMain.TabPages.Remove(tpUnit)
        End If
        ' The tab stays if either cost center or project is shown, and the panel toggles below
        ' hide whichever one is off.
        If Not SharedData.AppConfig.DefDocument.ShowCostCenter AndAlso Not SharedData.AppConfig.DefDocument.ShowProject Then
            tcMain.TabPages.Remove(tpCostCenter)
        End If
        pnlCostCenterFrom.Visible = SharedData.AppConfig.DefDocument.ShowCostCenter
        pnlCostCenterTo.Visible = SharedData.AppConfig.DefDocument.ShowCostCenter
        pnlCostCenterOption.Visible = SharedData.AppConfig.DefDocument.ShowCostCenter

        pnlProjectFrom.Visible = SharedData.AppConfig.DefDocument.ShowProject
        pnlProjectTo.Visible = SharedData.AppConfig.DefDocument.ShowProject
        pnlProjectOption.Visible = SharedData.AppConfig.DefDocument.ShowProject

        ' The caption ends with exactly one colon whether or not the config includes one. For
        ' example, "Center:" and "Center" both become "Center:". Only a single trailing colon is
        ' stripped.
        lblCostCenterFrom.Text = SharedData.AppConfig.DefDocument.CostCenter
        If lblCostCenterFrom.Text.EndsWith(":") Then
            lblCostCenterFrom.Text = lblCostCenterFrom.Text.Substring(0, lblCostCenterFrom.Text.Length - 1)
        End If
        lblCostCenterFrom.Text &= ":"
        ' The To label copies the base caption before the different suffixes are appended to each
        ' label. The radio captions are also built before the suffixes, so they embed only the
        ' colon-ended name.
        lblCostCenterTo.Text = lblCostCenterFrom.Text

        rbCostCenterRange.Text = "محدوده " & lblCostCenterFrom.Text & " مشخص شده"
        rbCostCenterDar.Text = "دارای " & lblCostCenterFrom.Text
        rbCostCenterNaDar.Text = "بدون " & lblCostCenterFrom.Text

        lblCostCenterFrom.Text &= " از:"
        lblCostCenterTo.Text &= " تا:"

        ' Project captions follow the same colon normalisation and build order as the cost-center
        ' captions.
        lblProjectFrom.Text = SharedData.AppConfig.DefDocument.Project
        If lblProjectFrom.Text.EndsWith(":") Then
            lblProjectFrom.Text = lblProjectFrom.Text.Substring(0, lblProjectFrom.Text.Length - 1)
        End If
        lblProjectFrom.Text &= ":"
        lblProjectTo.Text = lblProjectFrom.Text
        rbProjectRange.Text = "محدوده " & lblProjectFrom.Text & " مشخص شده"
        rbProjectDar.Text = "دارای " & lblProjectFrom.Text
        rbProjectNaDar.Text = "بدون " & lblProjectFrom.Text
        lblProjectFrom.Text &= " از:"
        lblProjectTo.Text &= " تا:"
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Designer components are released only on an explicit Dispose. The base class is disposed
        ' in both cases.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    ''' <summary>
    ''' The WithEvents declarations let Handles clauses bind to these controls, which
    ''' InitializeComponent assigns.
    ''' </summary>
    Public WithEvents txtDateTo As AccWin.AccTools.AccDateFull
    Public WithEvents txtDateFrom As AccWin.AccTools.AccDateFull
    Public WithEvents txtDocTo As FenletorLib.azNumericUpDown
    Public WithEvents txtDocFrom As FenletorLib.azNumericUpDown
    Public WithEvents acAccount As AccWin.AccTools.AccAccountFull
    Public WithEvents txtEndDateTo As AccWin.AccTools.AccDateFull
    Public WithEvents txtEndDateFrom As AccWin.AccTools.AccDateFull
    Public WithEvents cbNote As System.Windows.Forms.CheckBox
    Public WithEvents cbPermanent As System.Windows.Forms.CheckBox
    Public WithEvents cbTerminator As System.Windows.Forms.CheckBox
    Public WithEvents cbInitial As System.Windows.Forms.CheckBox
    Public WithEvents cbSumOfPreviusePage As CheckBox
End Class
