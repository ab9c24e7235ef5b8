Imports AccWinData

<TestFixture>
Public Class DsChickenTests

    <Test>
    Public Sub NewRowsGetNegativeIdsAndAreFoundAndReported()
        Dim ds As New dsChicken
        ' The new rows leave the required columns empty.
        ds.EnforceConstraints = False
        Dim changedChicken As dsChicken.ChickenRow = Nothing
        Dim changedViw As dsChicken.viwChickenRow = Nothing
        AddHandler ds.Chicken.ChickenRowChanged, Sub(s, e) changedChicken = e.Row
        AddHandler ds.viwChicken.viwChickenRowChanged, Sub(s, e) changedViw = e.Row

        Dim chicken As dsChicken.ChickenRow = ds.Chicken.NewChickenRow()
        ds.Chicken.Rows.Add(chicken)
        ' Rows.Add with one value fills the first column, giving the AccDocItem row 5 that first's
        ' DocItemID refers to through FK_AccDocItem_viwChicken.
        Dim docItem As DataRow = ds.AccDocItem.Rows.Add(5L)
        Dim first As dsChicken.viwChickenRow = ds.viwChicken.NewviwChickenRow()
        first("DocItemID") = 5L
        ds.viwChicken.AddviwChickenRow(first)
        Dim second As dsChicken.viwChickenRow = ds.viwChicken.NewviwChickenRow()
        ds.viwChicken.AddviwChickenRow(second)

        ' Per these asserts, each table numbers its new rows from -1 downwards on its own.
        Assert.AreEqual(-1L, chicken("ID"))
        Assert.AreEqual(-1L, first("ID"))
        Assert.AreEqual(-2L, second("ID"))
        Assert.AreSame(first, ds.viwChicken.FindByID(-1))
        Assert.AreSame(second, ds.viwChicken.FindByID(-2))
        Assert.AreSame(docItem, first.GetParentRow("FK_AccDocItem_viwChicken"))
        Assert.AreSame(chicken, changedChicken)
        ' The RowChanged handlers keep only the last row reported, so viwChicken's is the second
        ' row added.
        Assert.AreSame(second, changedViw)
    End Sub

End Class
