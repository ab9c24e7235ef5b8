''' <summary>
''' The account picker: a code box and the title of the account found by that code. The list is
''' AccList at SelectionLevel (1-4, or 11-14 for the combined modes; 0 = every level), or the cost
''' centres (AccType 21) or projects (AccType 22).
''' </summary>
Public Class AccAccountFull
    ''' <summary>
    ''' Carries the row that FindCode found to AccSelected handlers; setting SelectedRow from code
    ''' raises no event.
    ''' </summary>
    Public Class AccSelectedEventClass
        Inherits EventArgs
        Public Row As DataRow

        Public Sub New(ByVal Row As DataRow)
            Me.Row = Row
        End Sub
    End Class

    ''' <summary>
    ''' Raised when a typed code finds its row.
    ''' </summary>
    Public Event AccSelected(ByVal sender As Object, ByVal e As AccSelectedEventClass)

    ''' <summary>
    ''' FindCode sets this directly to Nothing when a code is not found, so the typed text stays in
    ''' the box while the title is cleared.
    ''' </summary>
    Private _SelectedRow As DataRow

    ''' <summary>
    ''' FindCode uses only the last digit (SelectionLevel Mod 10); 13 gives 3, so the match is
    ''' DetailID1&gt;0 AND DetailID2=0. A value of 0, or any last digit outside 1-4, adds no level
    ''' condition.
    ''' </summary>
    Public Property SelectionLevel As Integer
    ''' <summary>
    ''' The default of -1 keeps the lookup on AccList; only 21 and 22 switch it to the cost centres
    ''' or the projects.
    ''' </summary>
    Public Property AccType As Short = -1
    Public Property AccTotal As Object
    Public Property TotalIDs As Object
    Public Property ControlIDs As Object
    Public Property Detail1IDs As Object
    Public Property Detail2IDs As Object
    Public Property AutohideButtons As Boolean
    Public Property CodeType As AccTypes.CodeTypes
    Public Property CommType As AccTypes.CommitteeType1
    Public Property [ReadOnly] As Boolean
    Public Property Remaider As Decimal
    Public Property RemaiderLabel As String
    Public Property SelectLeaf As Boolean
    Public Property SellectType As AccTypes.AccSellectType
    Public Property ShowList As Boolean
    Public Property ShowRemainder As Boolean
    Public Property ShowSellectType As Boolean

    ''' <summary>
    ''' The chosen row; setting it shows its code and title.
    ''' </summary>
    Public Property SelectedRow As DataRow
        Get
            Return _SelectedRow
        End Get
        Set(ByVal value As DataRow)
            _SelectedRow = value
            ' The row must have Code and Title columns, as the AccList, CostCenter and Project
            ' rows do.
            If value Is Nothing Then
                txtCode.Text = ""
                lblTitle.Text = ""
            Else
                txtCode.Text = value("Code")
                lblTitle.Text = value("Title")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Chooses the account of a path; all zeros chooses none.
    ''' </summary>
    Public Sub SetSelected(ByVal TotalID As Long, ByVal ControlID As Long, ByVal DetailID1 As Long, ByVal DetailID2 As Long)
        ' A zero TotalID clears the picker without a lookup. Exact=True makes zero lower levels
        ' match only zero, and ParentIfMissing=False leaves a path with no row unselected.
        SelectedRow = If(TotalID = 0, Nothing, SharedData.FindAccListRow(TotalID, ControlID, DetailID1, DetailID2, True, False))
    End Sub

    Public ReadOnly Property SelectedAcc As AccConfigurationValues.Account
        Get
            Dim acc As New AccConfigurationValues.Account
            ' Cost centre and project rows are plain DataRows, so for them every level of the
            ' returned account stays zero.
            Dim row As dsAccounts.AccListRow = TryCast(_SelectedRow, dsAccounts.AccListRow)
            If row IsNot Nothing Then
                acc.TotalID = row.TotalID
                acc.ControlID = row.ControlID
                acc.DetailID1 = row.DetailID1
                acc.DetailID2 = row.DetailID2
            End If
            Return acc
        End Get
    End Property

    Public Sub SelectAll()
        txtCode.SelectAll()
    End Sub

    ''' <summary>
    ''' Shadows the control's Focus, so focusing the picker puts the caret in the code box.
    ''' </summary>
    Public Shadows Function Focus() As Boolean
        Return txtCode.Focus()
    End Function

    Public Shadows ReadOnly Property Focused As Boolean
        Get
            ' ContainsFocus is True while the code box or any other child control has focus.
            Return ContainsFocus
        End Get
    End Property

    ''' <summary>
    ''' Finds the typed code in the picker's list.
    ''' </summary>
    Private Sub FindCode()
        Dim code As String = txtCode.Text.Trim
        ' An unchanged code skips the lookup, so leaving the box again does not raise AccSelected
        ' a second time.
        If _SelectedRow IsNot Nothing AndAlso code = _SelectedRow("Code") Then Exit Sub
        Dim list As DataTable = SharedData.dsoAccounts.AccList
        ' Doubling a quote keeps a typed apostrophe inside the Select literal: O'B becomes 'O''B'.
        Dim filter As String = "Code='" & code.Replace("'", "''") & "'"
        Select Case AccType
            Case 21
                list = SharedData.CostCenters
            Case 22
                list = SharedData.Projects
            Case Else
                ' For example, 12 Mod 10 = 2 adds ControlID>0 AND DetailID1=0, so only
                ' second-level rows match.
                Select Case SelectionLevel Mod 10
                    Case 1
                        filter &= " AND ControlID=0"
                    Case 2
                        filter &= " AND ControlID>0 AND DetailID1=0"
                    Case 3
                        filter &= " AND DetailID1>0 AND DetailID2=0"
                    Case 4
                        filter &= " AND DetailID2>0"
                End Select
        End Select
        ' No sort order is given, so when several rows share the code, the first one Select
        ' returns is taken.
        Dim rows() As DataRow = list.Select(filter)
        If rows.Length = 0 Then
            _SelectedRow = Nothing
            lblTitle.Text = ""
            Exit Sub
        End If
        ' Setting the property rewrites the box with the stored code, so the trimmed, stored form
        ' replaces what was typed.
        SelectedRow = rows(0)
        RaiseEvent AccSelected(Me, New AccSelectedEventClass(_SelectedRow))
    End Sub

    Private Sub txtCode_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtCode.Leave
        FindCode()
    End Sub

    Private Sub txtCode_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtCode.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Suppressing the key keeps Enter from reaching the text box after the lookup.
            e.SuppressKeyPress = True
            FindCode()
        End If
    End Sub
End Class
