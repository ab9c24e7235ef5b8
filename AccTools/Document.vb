''' <summary>
''' The documents of the company database (AccDocumentGoods, one row an item).
''' </summary>
Public Class Document
    Implements IDisposable

    ''' <summary>
    ''' The kind of object an item comes from, as stored in AccDocRelatedObject.ObjectType.
    ''' </summary>
    Public Enum RelatedObjectType
        None = 0
        ChequeIn = 1
        ChequeInCash = 2
        ChequeInReturn = 3
        ChequeOut = 4
        ChequeOutCash = 5
        ChequeOutReturn = 6
        SellFactor = 7
        SellFactorTrucks = 8
        Warehouse = 9
        Factor = 10
        FactorBreif = 11
    End Enum

    ''' <summary>
    ''' The number of documents; Filter, when not empty, is a condition on the items.
    ''' </summary>
    Public Function GetCount(ByVal Filter As String) As Integer
        Return SharedData.FillTable("SELECT COUNT(DISTINCT ID) FROM AccDocumentGoods" & If(Filter = "", "", " WHERE " & Filter)).Rows(0)(0)
    End Function

    Public Function GetFirstDate() As Date
        Return DocDate("MIN")
    End Function

    Public Function GetLastDate() As Date
        Return DocDate("MAX")
    End Function

    ''' <summary>
    ''' The date of the first (MIN) or last (MAX) document; Nothing when there is none.
    ''' </summary>
    Private Function DocDate(ByVal Aggregate As String) As Date
        Dim t As DataTable = SharedData.FillTable("SELECT DocDate FROM AccDocumentGoods WHERE DocDate = (SELECT " & Aggregate & "(DocDate) FROM AccDocumentGoods)")
        If t.Rows.Count = 0 Then Return Nothing
        Return t.Rows(0)(0)
    End Function

    Public Function GetLastNumber() As Long
        Dim v As Object = SharedData.FillTable("SELECT MAX(Number) FROM AccDocumentGoods").Rows(0)(0)
        Return If(IsDBNull(v), 0, CLng(v))
    End Function

    ''' <summary>
    ''' Fills ds.Tables(TableName) with the rows of that table that meet Filter.
    ''' </summary>
    Public Sub FillTableByFilter(ByVal ds As DataSet, ByVal TableName As String, ByVal Filter As String)
        Using da As New SqlDataAdapter("SELECT * FROM " & TableName & " WHERE " & Filter, SharedData.MainConnection)
            da.Fill(ds, TableName)
        End Using
    End Sub

    ''' <summary>
    ''' The kind of object the item comes from; its id goes out through RelatedObjectId.
    ''' </summary>
    Public Function FindRelatedObject(ByVal ItemID As Long, ByRef RelatedObjectId As Long) As RelatedObjectType
        Dim t As DataTable = SharedData.FillTable("SELECT ObjectType, ObjectID FROM AccDocRelatedObject WHERE DocItemID=@p0", ItemID)
        If t.Rows.Count = 0 Then Return RelatedObjectType.None
        RelatedObjectId = t.Rows(0)("ObjectID")
        Return t.Rows(0)("ObjectType")
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub
End Class
