Imports AccWin.AccTools
Imports System.Data.SqlClient
Partial Public Class LedgerPanel
    Inherits AccWin.AccTools.BaseForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With WithEvents, Handles clauses attach to whatever instance the field holds. Assigning a
    ''' new control to the field moves those handlers to it and detaches them from the old one.
    ''' </summary>
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents acGoodsType As AccTools.AccAccountFull
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlConnection1 As System.Data.SqlClient.SqlConnection
    Friend WithEvents cmMain As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents miShow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnMoreAccount As System.Windows.Forms.Button
    Friend WithEvents acAccountTo As AccTools.AccAccountFull
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cbNotSumUnreciveableCheque As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtDateNow As AccTools.AccDateFull
    Friend WithEvents cbCurYear As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A Windows Forms Timer ticks on the UI thread, so a tick handler can read and set these
    ''' controls without Invoke. A slow tick handler also freezes the window while it runs.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents pnlList As System.Windows.Forms.Panel
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents rbBriefByDate As System.Windows.Forms.RadioButton
    Friend WithEvents rbBrief As System.Windows.Forms.RadioButton
    Friend WithEvents rbDetailed As System.Windows.Forms.RadioButton
    Friend WithEvents gbType As System.Windows.Forms.GroupBox
    Friend WithEvents cbColapseCheques As System.Windows.Forms.CheckBox
    Friend WithEvents rbTypeUnCombined As System.Windows.Forms.RadioButton
    Friend WithEvents rbTypeCombined As System.Windows.Forms.RadioButton
    Friend WithEvents rbTypeNormal As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cbSumNonCashed As System.Windows.Forms.CheckBox
    Friend WithEvents cbShowEndDate As System.Windows.Forms.CheckBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents cbColapseFactors As System.Windows.Forms.CheckBox
    Friend WithEvents tcMain As System.Windows.Forms.TabControl
    Friend WithEvents tpMain As System.Windows.Forms.TabPage

    ''' <summary>
    ''' Until assigned, this holds Date.MinValue, so a check against it has to treat that value as
    ''' "no date yet".
    ''' </summary>
    Public LastDocDate As Date
    ''' <summary>
    ''' This stays Nothing until assigned, so indexing it before then throws.
    ''' </summary>
    Private _PreSelectItems() As Long  '0=DocNo 1=AccID 2=DetailID
    Private _Type As AccTools.AccTypes.BookType
    ''' <summary>
    ''' The elements are untyped Object, so each read needs a cast, and a wrong cast fails only at
    ''' run time. The list is Nothing until created.
    ''' </summary>
    Private DBList As ArrayList
    ''' <summary>
    ''' This is zero until set, so code that reads it first sees year 0.
    ''' </summary>
    Private CurYear As Integer

    ''' <summary>
    ''' RaiseEvent does nothing when no handler is attached, so raising ShowDocument with no
    ''' subscribers is harmless. Handlers must match the LedgerShow.ShowDocHandler signature.
    ''' </summary>
    Public Event ShowDocument As LedgerShow.ShowDocHandler

    ''' <summary>
    ''' This is Nothing until a row is assigned, so it must be checked before its fields are read.
    ''' </summary>
    Private UseRow As DataRow

End Class
