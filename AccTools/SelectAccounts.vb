''' <summary>
''' Several accounts for one report: each picker of the form may hold one.
''' </summary>
Public Class SelectAccounts
    ''' <summary>
    ''' How many pickers hold an account.
    ''' </summary>
    Public ReadOnly Property Count As Integer
        Get
            Return Pickers().Count(Function(ac) ac.SelectedRow IsNot Nothing)
        End Get
    End Property

    Public Sub Clear()
        For Each ac As AccAccountFull In Pickers()
            ac.SelectedRow = Nothing
        Next
    End Sub

    ''' <summary>
    ''' Shows the pickers over the list of acc, the first one holding acc's account, until closed.
    ''' </summary>
    Public Overloads Sub Show(ByVal acc As AccAccountFull, ByVal Title As String)
        Text = Title
        For Each ac As AccAccountFull In Pickers()
            ac.AccType = acc.AccType
            ac.SelectionLevel = acc.SelectionLevel
        Next
        ac1.SelectedRow = acc.SelectedRow
        ShowDialog(Owner)
    End Sub

    Private Function Pickers() As IEnumerable(Of AccAccountFull)
        Return Controls.OfType(Of AccAccountFull)()
    End Function
End Class
