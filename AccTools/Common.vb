Imports System.Globalization
Imports System.Text.RegularExpressions

Public Class Common
    ''' <summary>
    ''' The character that joins the level codes of an account code.
    ''' </summary>
    Public Shared CodeSeparator As String = "-"

    Public Shared Function MakeCodeJoinable(ByVal Code As String) As String
        Return Code.Trim
    End Function

    Public Shared Sub ReportErrors(ByVal ex As Exception, ByVal Text As String, ByVal WithTrace As Boolean)
        Console.Error.WriteLine(Text & If(WithTrace, ex.ToString, ex.Message))
    End Sub

    ''' <summary>
    ''' Reads the cheque number and due date of a cheque item's description, written as
    ''' "چک شماره 123456 سررسید 1403/02/15 ...", into ChequeNumber and DueDate.
    ''' </summary>
    Public Shared Function FindChequeInfoFromItemDescription(ByVal Description As String, ByRef ChequeNumber As Long, ByVal DueDate As PersianDate) As Boolean
        Dim m As Match = Regex.Match(Description, "چک شماره\s*([0-9]+)\s*سررسید\s*([0-9]{4})/([0-9]{1,2})/([0-9]{1,2})")
        If Not m.Success Then Return False
        ChequeNumber = Long.Parse(m.Groups(1).Value)
        DueDate.GeorgianValue = New PersianCalendar().ToDateTime(m.Groups(2).Value, m.Groups(3).Value, m.Groups(4).Value, 0, 0, 0, 0)
        Return True
    End Function
End Class
