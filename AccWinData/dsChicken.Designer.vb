Partial Public Class dsChicken
    Inherits Global.System.Data.DataSet
    
    Private tableChicken As ChickenDataTable
    
    Private tableviwChicken As viwChickenDataTable
    
    Private tableAccDocItem As AccDocItemDataTable
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    Public ReadOnly Property Chicken() As ChickenDataTable
        Get
            Return Me.tableChicken
        End Get
    End Property
    
    Public ReadOnly Property viwChicken() As viwChickenDataTable
        Get
            Return Me.tableviwChicken
        End Get
    End Property
    
    Public ReadOnly Property AccDocItem() As AccDocItemDataTable
        Get
            Return Me.tableAccDocItem
        End Get
    End Property
    
    Private Sub InitClass()
        Me.DataSetName = "dsChicken"
        Me.EnforceConstraints = true
        Me.tableChicken = New ChickenDataTable()
        MyBase.Tables.Add(Me.tableChicken)
        Me.tableviwChicken = New viwChickenDataTable()
        MyBase.Tables.Add(Me.tableviwChicken)
        Me.tableAccDocItem = New AccDocItemDataTable()
        MyBase.Tables.Add(Me.tableAccDocItem)
        Me.Relations.Add(New Global.System.Data.DataRelation("FK_AccDocItem_viwChicken", New Global.System.Data.DataColumn() {Me.tableAccDocItem.IDColumn}, New Global.System.Data.DataColumn() {Me.tableviwChicken.DocItemIDColumn}, false))
    End Sub
    
    Public Delegate Sub ChickenRowChangeEventHandler(ByVal sender As Object, ByVal e As ChickenRowChangeEvent)
    
    Public Delegate Sub viwChickenRowChangeEventHandler(ByVal sender As Object, ByVal e As viwChickenRowChangeEvent)
    
    Partial Public Class ChickenDataTable
        Inherits Global.System.Data.TypedTableBase(Of ChickenRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnNumber As Global.System.Data.DataColumn
        
        Private columnOrderDate As Global.System.Data.DataColumn
        
        Private columnFormPrice As Global.System.Data.DataColumn
        
        Private columnBasePrice As Global.System.Data.DataColumn
        
        Private columnPrintCount As Global.System.Data.DataColumn
        
        Private columnOrderTotalID As Global.System.Data.DataColumn
        
        Private columnOrderControlID As Global.System.Data.DataColumn
        
        Private columnOrderDetailID1 As Global.System.Data.DataColumn
        
        Private columnOrderDetailID2 As Global.System.Data.DataColumn
        
        Private columnSellerTotalID As Global.System.Data.DataColumn
        
        Private columnSellerControlID As Global.System.Data.DataColumn
        
        Private columnSellerDetailID1 As Global.System.Data.DataColumn
        
        Private columnSellerDetailID2 As Global.System.Data.DataColumn
        
        Private columnBuyerTotalID As Global.System.Data.DataColumn
        
        Private columnBuyerControlID As Global.System.Data.DataColumn
        
        Private columnBuyerDetailID1 As Global.System.Data.DataColumn
        
        Private columnBuyerDetailID2 As Global.System.Data.DataColumn
        
        Private columnRequest As Global.System.Data.DataColumn
        
        Private columnBox As Global.System.Data.DataColumn
        
        Private columnEachBox As Global.System.Data.DataColumn
        
        Private columnTotalCount As Global.System.Data.DataColumn
        
        Private columnMean As Global.System.Data.DataColumn
        
        Private columnUsedMean As Global.System.Data.DataColumn
        
        Private columnBuyType As Global.System.Data.DataColumn
        
        Private columnBuyPrice As Global.System.Data.DataColumn
        
        Private columnBuyPriceTypeAdd As Global.System.Data.DataColumn
        
        Private columnBuyPriceActual As Global.System.Data.DataColumn
        
        Private columnSellType As Global.System.Data.DataColumn
        
        Private columnSellPrice As Global.System.Data.DataColumn
        
        Private columnSellPriceTypeAdd As Global.System.Data.DataColumn
        
        Private columnSellPriceActual As Global.System.Data.DataColumn
        
        Private columnTruckNo As Global.System.Data.DataColumn
        
        Private columnTruckRunner As Global.System.Data.DataColumn
        
        Private columnTruckBarName As Global.System.Data.DataColumn
        
        Private columnTruckTel As Global.System.Data.DataColumn
        
        Private columnTruckPrice As Global.System.Data.DataColumn
        
        Private columnTruckPrice2 As Global.System.Data.DataColumn
        
        Private columnTruckTotalID As Global.System.Data.DataColumn
        
        Private columnTruckControlID As Global.System.Data.DataColumn
        
        Private columnTruckDetailID1 As Global.System.Data.DataColumn
        
        Private columnTruckDetailID2 As Global.System.Data.DataColumn
        
        Private columnSource As Global.System.Data.DataColumn
        
        Private columnSendDate As Global.System.Data.DataColumn
        
        Private columnBuyPayTime As Global.System.Data.DataColumn
        
        Private columnSellPayTime As Global.System.Data.DataColumn
        
        Private columnCanceled As Global.System.Data.DataColumn
        
        Private columnCancelDate As Global.System.Data.DataColumn
        
        Private columnMelliCode As Global.System.Data.DataColumn
        
        Private columnCity As Global.System.Data.DataColumn
        
        Private columnDestination As Global.System.Data.DataColumn
        
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnBuyerPaid As Global.System.Data.DataColumn
        
        Private columnSellerPaid As Global.System.Data.DataColumn
        
        Private columnIsPermanent As Global.System.Data.DataColumn
        
        Private columnDocItemID As Global.System.Data.DataColumn
        
        Private columnDocItemRelationID As Global.System.Data.DataColumn
        
        Private columnDocHeaderID As Global.System.Data.DataColumn
        
        Private columnInsertDate As Global.System.Data.DataColumn
        
        Private columnInserter As Global.System.Data.DataColumn
        
        Private columnUpdateDate As Global.System.Data.DataColumn
        
        Private columnUpdater As Global.System.Data.DataColumn
        
        Private columnReportDate As Global.System.Data.DataColumn
        
        Private columnBuyerRef As Global.System.Data.DataColumn
        
        Private columnDocIsValid As Global.System.Data.DataColumn
        
        Private columnMeanMin As Global.System.Data.DataColumn
        
        Private columnMeanMax As Global.System.Data.DataColumn
        
        Private columnBaseWeight As Global.System.Data.DataColumn
        
        Private columnPriceUp As Global.System.Data.DataColumn
        
        Private columnWeightUp As Global.System.Data.DataColumn
        
        Private columnBaseBuyMonth As Global.System.Data.DataColumn
        
        Private columnBuyIsFix As Global.System.Data.DataColumn
        
        Private columnBuyFix As Global.System.Data.DataColumn
        
        Private columnBuyPercent As Global.System.Data.DataColumn
        
        Private columnBaseSellMonth As Global.System.Data.DataColumn
        
        Private columnSellIsFix As Global.System.Data.DataColumn
        
        Private columnSellFix As Global.System.Data.DataColumn
        
        Private columnSellPercent As Global.System.Data.DataColumn
        
        Private columnMorghdari As Global.System.Data.DataColumn
        
        Private columnBuyDays As Global.System.Data.DataColumn
        
        Private columnSellDays As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnZayeat As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Chicken"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Event ChickenRowChanging As ChickenRowChangeEventHandler
        
        Public Event ChickenRowChanged As ChickenRowChangeEventHandler
        
        Public Event ChickenRowDeleting As ChickenRowChangeEventHandler
        
        Public Event ChickenRowDeleted As ChickenRowChangeEventHandler
        
    End Class
    
    Partial Public Class viwChickenDataTable
        Inherits Global.System.Data.TypedTableBase(Of viwChickenRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnNumber As Global.System.Data.DataColumn
        
        Private columnOrderDate As Global.System.Data.DataColumn
        
        Private columnFormPrice As Global.System.Data.DataColumn
        
        Private columnBasePrice As Global.System.Data.DataColumn
        
        Private columnPrintCount As Global.System.Data.DataColumn
        
        Private columnOrderTotalID As Global.System.Data.DataColumn
        
        Private columnOrderControlID As Global.System.Data.DataColumn
        
        Private columnOrderDetailID1 As Global.System.Data.DataColumn
        
        Private columnOrderDetailID2 As Global.System.Data.DataColumn
        
        Private columnSellerTotalID As Global.System.Data.DataColumn
        
        Private columnSellerControlID As Global.System.Data.DataColumn
        
        Private columnSellerDetailID1 As Global.System.Data.DataColumn
        
        Private columnSellerDetailID2 As Global.System.Data.DataColumn
        
        Private columnBuyerTotalID As Global.System.Data.DataColumn
        
        Private columnBuyerControlID As Global.System.Data.DataColumn
        
        Private columnBuyerDetailID1 As Global.System.Data.DataColumn
        
        Private columnBuyerDetailID2 As Global.System.Data.DataColumn
        
        Private columnRequest As Global.System.Data.DataColumn
        
        Private columnBox As Global.System.Data.DataColumn
        
        Private columnEachBox As Global.System.Data.DataColumn
        
        Private columnTotalCount As Global.System.Data.DataColumn
        
        Private columnMean As Global.System.Data.DataColumn
        
        Private columnUsedMean As Global.System.Data.DataColumn
        
        Private columnBuyType As Global.System.Data.DataColumn
        
        Private columnBuyPrice As Global.System.Data.DataColumn
        
        Private columnBuyPriceTypeAdd As Global.System.Data.DataColumn
        
        Private columnBuyPriceActual As Global.System.Data.DataColumn
        
        Private columnSellType As Global.System.Data.DataColumn
        
        Private columnSellPrice As Global.System.Data.DataColumn
        
        Private columnSellPriceTypeAdd As Global.System.Data.DataColumn
        
        Private columnSellPriceActual As Global.System.Data.DataColumn
        
        Private columnTruckNo As Global.System.Data.DataColumn
        
        Private columnTruckRunner As Global.System.Data.DataColumn
        
        Private columnTruckBarName As Global.System.Data.DataColumn
        
        Private columnTruckTel As Global.System.Data.DataColumn
        
        Private columnTruckPrice As Global.System.Data.DataColumn
        
        Private columnTruckPrice2 As Global.System.Data.DataColumn
        
        Private columnTruckTotalID As Global.System.Data.DataColumn
        
        Private columnTruckControlID As Global.System.Data.DataColumn
        
        Private columnTruckDetailID1 As Global.System.Data.DataColumn
        
        Private columnTruckDetailID2 As Global.System.Data.DataColumn
        
        Private columnSource As Global.System.Data.DataColumn
        
        Private columnSendDate As Global.System.Data.DataColumn
        
        Private columnBuyPayTime As Global.System.Data.DataColumn
        
        Private columnSellPayTime As Global.System.Data.DataColumn
        
        Private columnCanceled As Global.System.Data.DataColumn
        
        Private columnCancelDate As Global.System.Data.DataColumn
        
        Private columnMelliCode As Global.System.Data.DataColumn
        
        Private columnCity As Global.System.Data.DataColumn
        
        Private columnDestination As Global.System.Data.DataColumn
        
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnBuyerPaid As Global.System.Data.DataColumn
        
        Private columnSellerPaid As Global.System.Data.DataColumn
        
        Private columnIsPermanent As Global.System.Data.DataColumn
        
        Private columnDocItemID As Global.System.Data.DataColumn
        
        Private columnDocItemRelationID As Global.System.Data.DataColumn
        
        Private columnDocHeaderID As Global.System.Data.DataColumn
        
        Private columnInsertDate As Global.System.Data.DataColumn
        
        Private columnInserter As Global.System.Data.DataColumn
        
        Private columnUpdateDate As Global.System.Data.DataColumn
        
        Private columnUpdater As Global.System.Data.DataColumn
        
        Private columnReportDate As Global.System.Data.DataColumn
        
        Private columnBuyerRef As Global.System.Data.DataColumn
        
        Private columnDocIsValid As Global.System.Data.DataColumn
        
        Private columnMeanMin As Global.System.Data.DataColumn
        
        Private columnMeanMax As Global.System.Data.DataColumn
        
        Private columnBaseWeight As Global.System.Data.DataColumn
        
        Private columnPriceUp As Global.System.Data.DataColumn
        
        Private columnWeightUp As Global.System.Data.DataColumn
        
        Private columnBaseBuyMonth As Global.System.Data.DataColumn
        
        Private columnBuyIsFix As Global.System.Data.DataColumn
        
        Private columnBuyFix As Global.System.Data.DataColumn
        
        Private columnBuyPercent As Global.System.Data.DataColumn
        
        Private columnBaseSellMonth As Global.System.Data.DataColumn
        
        Private columnSellIsFix As Global.System.Data.DataColumn
        
        Private columnSellFix As Global.System.Data.DataColumn
        
        Private columnSellPercent As Global.System.Data.DataColumn
        
        Private columnMorghdari As Global.System.Data.DataColumn
        
        Private columnBuyDays As Global.System.Data.DataColumn
        
        Private columnSellDays As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnSelected As Global.System.Data.DataColumn
        
        Private columnSellerName As Global.System.Data.DataColumn
        
        Private columnOrderName As Global.System.Data.DataColumn
        
        Private columnBuyerName As Global.System.Data.DataColumn
        
        Private columnTedadStr As Global.System.Data.DataColumn
        
        Private columnBuyTypeStr As Global.System.Data.DataColumn
        
        Private columnSellTypeStr As Global.System.Data.DataColumn
        
        Private columnDocNumber As Global.System.Data.DataColumn
        
        Private columnSendDatePer As Global.System.Data.DataColumn
        
        Private columnBuyPayTimePer As Global.System.Data.DataColumn
        
        Private columnSellPayTimePer As Global.System.Data.DataColumn
        
        Private columnCancelDatePer As Global.System.Data.DataColumn
        
        Private columnInsertDatePer As Global.System.Data.DataColumn
        
        Private columnInserterName As Global.System.Data.DataColumn
        
        Private columnUpdateDatePer As Global.System.Data.DataColumn
        
        Private columnUpdaterName As Global.System.Data.DataColumn
        
        Private columnReportDateStr As Global.System.Data.DataColumn
        
        Private columnOrderDateStr As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "viwChicken"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property DocItemIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocItemID
            End Get
        End Property
        
    End Class
    
    Partial Public Class AccDocItemDataTable
        Inherits Global.System.Data.TypedTableBase(Of AccDocItemRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "AccDocItem"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AccDocItemDataTable = CType(MyBase.Clone,AccDocItemDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AccDocItemDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AccDocItemRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AccDocItemRow)
        End Function
        
    End Class
    
    Partial Public Class ChickenRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
        
    End Class
    
    Partial Public Class viwChickenRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
        
    End Class
    
    Partial Public Class AccDocItemRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
        
    End Class
    
    Public Class ChickenRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ChickenRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As ChickenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As ChickenRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Class viwChickenRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As viwChickenRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As viwChickenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As viwChickenRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
