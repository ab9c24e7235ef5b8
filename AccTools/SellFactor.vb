''' <summary>
''' The sell factors; the ledgers only open and close it around their due-date pass.
''' </summary>
Public Class SellFactor
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub
End Class
