Imports AccWin.AccTools
Imports System.Data.SqlClient
Partial Public Class LedgerPanel
    Inherits AccWin.AccTools.BaseForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    ''' <summary>
    ''' Goods filter: when it is enabled and has a row, ComputeLedgerFilter limits Filter1 to items
    ''' of that goods type. Show disables it for the journal book.
    ''' </summary>
    Friend WithEvents acGoodsType As AccTools.AccAccountFull
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlConnection1 As System.Data.SqlClient.SqlConnection
    Friend WithEvents cmMain As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents miShow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnMoreAccount As System.Windows.Forms.Button
    ''' <summary>
    ''' End of an account range: when it has a row and rbTypeNormal is checked, ComputeLedgerFilter
    ''' walks every account from acAccount's code to this one, one per call. Show hides it when
    ''' combined reports are used.
    ''' </summary>
    Friend WithEvents acAccountTo As AccTools.AccAccountFull
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cbNotSumUnreciveableCheque As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtDateNow As AccTools.AccDateFull
    ''' <summary>
    ''' Decides whether FillSystemList asks for the databases of CurYear or passes 0.
    ''' </summary>
    Friend WithEvents cbCurYear As System.Windows.Forms.CheckBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' Holds one check box per DBList entry, and each box's Tag keeps the database part of that
    ''' entry.
    ''' </summary>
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
    ''' <summary>
    ''' When checked, the filters match the chosen row's own level columns (TotalID, ControlID and
    ''' so on). Otherwise they match the book's level column against the row's ID.
    ''' </summary>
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

    Public LastDocDate As Date
    Private _PreSelectItems() As Long  '0=DocNo 1=AccID 2=DetailID
    Private _Type As AccTools.AccTypes.BookType
    ''' <summary>
    ''' Entries of "label,database" text, rebuilt on each FillSystemList call.
    ''' </summary>
    Private DBList As ArrayList
    Private CurYear As Integer

    Public Event ShowDocument As LedgerShow.ShowDocHandler

    ''' <summary>
    ''' Set by ComputeLedgerFilter to the account of the current pass: the next row of a range, or
    ''' acAccount's row. Nothing adds no account condition.
    ''' </summary>
    Private UseRow As DataRow

End Class
