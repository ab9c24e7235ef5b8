''' <summary>
''' The company settings, one field a setting, read by SharedData.Load from the AppConfig table.
''' </summary>
Public Class AppConfiguration
    ''' <summary>
    ''' Each field name must match the Section column of the AppConfig table, because
    ''' SharedData.Load finds the section by that name through reflection. The sections are created
    ''' here so that Load can set their fields.
    ''' </summary>
    Public Company As New CompanySection
    Public DefDocument As New DefDocumentSection
    Public [Global] As New GlobalSection
    Public Warehouse As New WarehouseSection

    Public Class CompanySection
        ''' <summary>
        ''' Load converts the stored text with Convert.ChangeType under the invariant culture, so
        ''' Booleans are stored as True or False and numbers as plain digits. A field with no row
        ''' keeps its default of False, 0 or Nothing.
        ''' </summary>
        Public TarikhMask As String
        Public TarikhShamsi As Boolean
        Public TarikhBaGharn As Boolean
        Public PriceUnit As String
    End Class

    Public Class DefDocumentSection
        Public ShowCostCenter As Boolean
        Public ShowProject As Boolean
        Public CostCenter As String
        Public Project As String
    End Class

    Public Class GlobalSection
        Public JournalFactorNumShow As Integer
        Public ChangeDigitShapes As Boolean
        Public ShowConstDescInJournal As Boolean
        Public ShowConstDescInLedgers As Boolean
        Public ShowDocDescInJournal As Boolean
        Public LedgerDailyRowsFixed As Boolean
        Public LedgerRowsFixed As Boolean
        Public LedgerDailyRows As Integer
        Public BookShowRowInPage As Boolean
    End Class

    Public Class WarehouseSection
        Public UseUnit2 As Boolean
    End Class
End Class
