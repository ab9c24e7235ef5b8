''' <summary>
''' Asks how the journal is laid out: Yes gives the factor layout, No the standard one. The
''' buttons set the dialog result themselves.
''' </summary>
Public Class LedgerSelectFactorType
End Class
