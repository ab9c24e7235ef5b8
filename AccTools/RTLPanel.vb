''' <summary>
''' A panel whose children read right to left.
''' </summary>
Public Class RTLPanel
    Inherits Panel

    Public Sub New()
        MyBase.New()
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    End Sub
End Class
