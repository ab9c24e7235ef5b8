Public Class AccTypes
    Public Enum BookType
        RootLedger = 1
        CommonLedger = 2
        DetailedLedger = 3
        DoubleDetailedLedger = 4
        JounalLedger = 5
    End Enum

    Public Enum CodeTypes
        Full
        Total
        کل
    End Enum

    Public Enum CommitteeType1
        None
        NotShow
        کمیته_انتظامی
    End Enum

    Public Enum AccSellectType
        NotSelected
        RemainderCreditor
    End Enum
End Class

''' <summary>
''' The accounts an AccAccountFull lists: one level of AccList, or above 10 the same level for
''' the combined modes, where the account's own ID is matched.
''' </summary>
Public Enum ListLevel
    Level1 = 1
    Level2 = 2
    Level3 = 3
    Level4 = 4
    RootDetailed = 11
    CommonDetailed = 12
    DetailedDetailed = 13
    Level4Detailed = 14
End Enum

''' <summary>
''' The Show bits of the user's report rights; the Print bit of each book is the next one up.
''' </summary>
Public Enum Access As Long
    RootLedgerReports = 1
    CommonLedgerReports = 4
    DetailedLedgerReports = 16
    DoubleDetailedLedgerReports = 64
    JournalLedgerReports = 256
End Enum
