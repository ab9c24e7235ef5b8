Partial Public Class dsChicken
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ChickenDataTable
        Inherits Global.System.Data.TypedTableBase(Of ChickenRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ChickenDataTable = CType(MyBase.Clone, ChickenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ChickenDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnNumber = MyBase.Columns("Number")
            Me.columnOrderDate = MyBase.Columns("OrderDate")
            Me.columnFormPrice = MyBase.Columns("FormPrice")
            Me.columnBasePrice = MyBase.Columns("BasePrice")
            Me.columnPrintCount = MyBase.Columns("PrintCount")
            Me.columnOrderTotalID = MyBase.Columns("OrderTotalID")
            Me.columnOrderControlID = MyBase.Columns("OrderControlID")
            Me.columnOrderDetailID1 = MyBase.Columns("OrderDetailID1")
            Me.columnOrderDetailID2 = MyBase.Columns("OrderDetailID2")
            Me.columnSellerTotalID = MyBase.Columns("SellerTotalID")
            Me.columnSellerControlID = MyBase.Columns("SellerControlID")
            Me.columnSellerDetailID1 = MyBase.Columns("SellerDetailID1")
            Me.columnSellerDetailID2 = MyBase.Columns("SellerDetailID2")
            Me.columnBuyerTotalID = MyBase.Columns("BuyerTotalID")
            Me.columnBuyerControlID = MyBase.Columns("BuyerControlID")
            Me.columnBuyerDetailID1 = MyBase.Columns("BuyerDetailID1")
            Me.columnBuyerDetailID2 = MyBase.Columns("BuyerDetailID2")
            Me.columnRequest = MyBase.Columns("Request")
            Me.columnBox = MyBase.Columns("Box")
            Me.columnEachBox = MyBase.Columns("EachBox")
            Me.columnTotalCount = MyBase.Columns("TotalCount")
            Me.columnMean = MyBase.Columns("Mean")
            Me.columnUsedMean = MyBase.Columns("UsedMean")
            Me.columnBuyType = MyBase.Columns("BuyType")
            Me.columnBuyPrice = MyBase.Columns("BuyPrice")
            Me.columnBuyPriceTypeAdd = MyBase.Columns("BuyPriceTypeAdd")
            Me.columnBuyPriceActual = MyBase.Columns("BuyPriceActual")
            Me.columnSellType = MyBase.Columns("SellType")
            Me.columnSellPrice = MyBase.Columns("SellPrice")
            Me.columnSellPriceTypeAdd = MyBase.Columns("SellPriceTypeAdd")
            Me.columnSellPriceActual = MyBase.Columns("SellPriceActual")
            Me.columnTruckNo = MyBase.Columns("TruckNo")
            Me.columnTruckRunner = MyBase.Columns("TruckRunner")
            Me.columnTruckBarName = MyBase.Columns("TruckBarName")
            Me.columnTruckTel = MyBase.Columns("TruckTel")
            Me.columnTruckPrice = MyBase.Columns("TruckPrice")
            Me.columnTruckPrice2 = MyBase.Columns("TruckPrice2")
            Me.columnTruckTotalID = MyBase.Columns("TruckTotalID")
            Me.columnTruckControlID = MyBase.Columns("TruckControlID")
            Me.columnTruckDetailID1 = MyBase.Columns("TruckDetailID1")
            Me.columnTruckDetailID2 = MyBase.Columns("TruckDetailID2")
            Me.columnSource = MyBase.Columns("Source")
            Me.columnSendDate = MyBase.Columns("SendDate")
            Me.columnBuyPayTime = MyBase.Columns("BuyPayTime")
            Me.columnSellPayTime = MyBase.Columns("SellPayTime")
            Me.columnCanceled = MyBase.Columns("Canceled")
            Me.columnCancelDate = MyBase.Columns("CancelDate")
            Me.columnMelliCode = MyBase.Columns("MelliCode")
            Me.columnCity = MyBase.Columns("City")
            Me.columnDestination = MyBase.Columns("Destination")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnBuyerPaid = MyBase.Columns("BuyerPaid")
            Me.columnSellerPaid = MyBase.Columns("SellerPaid")
            Me.columnIsPermanent = MyBase.Columns("IsPermanent")
            Me.columnDocItemID = MyBase.Columns("DocItemID")
            Me.columnDocItemRelationID = MyBase.Columns("DocItemRelationID")
            Me.columnDocHeaderID = MyBase.Columns("DocHeaderID")
            Me.columnInsertDate = MyBase.Columns("InsertDate")
            Me.columnInserter = MyBase.Columns("Inserter")
            Me.columnUpdateDate = MyBase.Columns("UpdateDate")
            Me.columnUpdater = MyBase.Columns("Updater")
            Me.columnReportDate = MyBase.Columns("ReportDate")
            Me.columnBuyerRef = MyBase.Columns("BuyerRef")
            Me.columnDocIsValid = MyBase.Columns("DocIsValid")
            Me.columnMeanMin = MyBase.Columns("MeanMin")
            Me.columnMeanMax = MyBase.Columns("MeanMax")
            Me.columnBaseWeight = MyBase.Columns("BaseWeight")
            Me.columnPriceUp = MyBase.Columns("PriceUp")
            Me.columnWeightUp = MyBase.Columns("WeightUp")
            Me.columnBaseBuyMonth = MyBase.Columns("BaseBuyMonth")
            Me.columnBuyIsFix = MyBase.Columns("BuyIsFix")
            Me.columnBuyFix = MyBase.Columns("BuyFix")
            Me.columnBuyPercent = MyBase.Columns("BuyPercent")
            Me.columnBaseSellMonth = MyBase.Columns("BaseSellMonth")
            Me.columnSellIsFix = MyBase.Columns("SellIsFix")
            Me.columnSellFix = MyBase.Columns("SellFix")
            Me.columnSellPercent = MyBase.Columns("SellPercent")
            Me.columnMorghdari = MyBase.Columns("Morghdari")
            Me.columnBuyDays = MyBase.Columns("BuyDays")
            Me.columnSellDays = MyBase.Columns("SellDays")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnZayeat = MyBase.Columns("Zayeat")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnNumber = New Global.System.Data.DataColumn("Number", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumber)
            Me.columnOrderDate = New Global.System.Data.DataColumn("OrderDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderDate)
            Me.columnFormPrice = New Global.System.Data.DataColumn("FormPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormPrice)
            Me.columnBasePrice = New Global.System.Data.DataColumn("BasePrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBasePrice)
            Me.columnPrintCount = New Global.System.Data.DataColumn("PrintCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintCount)
            Me.columnOrderTotalID = New Global.System.Data.DataColumn("OrderTotalID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderTotalID)
            Me.columnOrderControlID = New Global.System.Data.DataColumn("OrderControlID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderControlID)
            Me.columnOrderDetailID1 = New Global.System.Data.DataColumn("OrderDetailID1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderDetailID1)
            Me.columnOrderDetailID2 = New Global.System.Data.DataColumn("OrderDetailID2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderDetailID2)
            Me.columnSellerTotalID = New Global.System.Data.DataColumn("SellerTotalID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSellerTotalID)
            Me.columnSellerControlID = New Global.System.Data.DataColumn("SellerControlID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSellerControlID)
            Me.columnSellerDetailID1 = New Global.System.Data.DataColumn("SellerDetailID1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSellerDetailID1)
            Me.columnSellerDetailID2 = New Global.System.Data.DataColumn("SellerDetailID2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSellerDetailID2)
            Me.columnBuyerTotalID = New Global.System.Data.DataColumn("BuyerTotalID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuyerTotalID)
            Me.columnBuyerControlID = New Global.System.Data.DataColumn("BuyerControlID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuyerControlID)
            Me.columnBuyerDetailID1 = New Global.System.Data.DataColumn("BuyerDetailID1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuyerDetailID1)
            Me.columnBuyerDetailID2 = New Global.System.Data.DataColumn("BuyerDetailID2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuyerDetailID2)
            Me.columnRequest = New Global.System.Data.DataColumn("Request", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequest)
            Me.columnBox = New Global.System.Data.DataColumn("Box", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBox)
            Me.columnEachBox = New Global.System.Data.DataColumn("EachBox", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEachBox)
            Me.columnTotalCount = New Global.System.Data.DataColumn("TotalCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalCount)
            Me.columnMean = New Global.System.Data.DataColumn("Mean", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMean)
            Me.columnUsedMean = New Global.System.Data.DataColumn("UsedMean", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsedMean)
            Me.columnBuyType = New Global.System.Data.DataColumn("BuyType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuyType)
            Me.columnBuyPrice = New Global.System.Data.DataColumn("BuyPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuyPrice)
            Me.columnBuyPriceTypeAdd = New Global.System.Data.DataColumn("BuyPriceTypeAdd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuyPriceTypeAdd)
            Me.columnBuyPriceActual = New Global.System.Data.DataColumn("BuyPriceActual", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuyPriceActual)
            Me.columnSellType = New Global.System.Data.DataColumn("SellType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSellType)
            Me.columnSellPrice = New Global.System.Data.DataColumn("SellPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSellPrice)
            Me.columnSellPriceTypeAdd = New Global.System.Data.DataColumn("SellPriceTypeAdd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSellPriceTypeAdd)
            Me.columnSellPriceActual = New Global.System.Data.DataColumn("SellPriceActual", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSellPriceActual)
            Me.columnTruckNo = New Global.System.Data.DataColumn("TruckNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTruckNo)
            Me.columnTruckRunner = New Global.System.Data.DataColumn("TruckRunner", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTruckRunner)
            Me.columnTruckBarName = New Global.System.Data.DataColumn("TruckBarName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTruckBarName)
            Me.columnTruckTel = New Global.System.Data.DataColumn("TruckTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTruckTel)
            Me.columnTruckPrice = New Global.System.Data.DataColumn("TruckPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTruckPrice)
            Me.columnTruckPrice2 = New Global.System.Data.DataColumn("TruckPrice2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTruckPrice2)
            Me.columnTruckTotalID = New Global.System.Data.DataColumn("TruckTotalID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTruckTotalID)
            Me.columnTruckControlID = New Global.System.Data.DataColumn("TruckControlID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTruckControlID)
            Me.columnTruckDetailID1 = New Global.System.Data.DataColumn("TruckDetailID1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTruckDetailID1)
            Me.columnTruckDetailID2 = New Global.System.Data.DataColumn("TruckDetailID2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTruckDetailID2)
            Me.columnSource = New Global.System.Data.DataColumn("Source", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSource)
            Me.columnSendDate = New Global.System.Data.DataColumn("SendDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSendDate)
            Me.columnBuyPayTime = New Global.System.Data.DataColumn("BuyPayTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuyPayTime)
            Me.columnSellPayTime = New Global.System.Data.DataColumn("SellPayTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSellPayTime)
            Me.columnCanceled = New Global.System.Data.DataColumn("Canceled", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCanceled)
            Me.columnCancelDate = New Global.System.Data.DataColumn("CancelDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCancelDate)
            Me.columnMelliCode = New Global.System.Data.DataColumn("MelliCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMelliCode)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnDestination = New Global.System.Data.DataColumn("Destination", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDestination)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnBuyerPaid = New Global.System.Data.DataColumn("BuyerPaid", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuyerPaid)
            Me.columnSellerPaid = New Global.System.Data.DataColumn("SellerPaid", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSellerPaid)
            Me.columnIsPermanent = New Global.System.Data.DataColumn("IsPermanent", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPermanent)
            Me.columnDocItemID = New Global.System.Data.DataColumn("DocItemID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocItemID)
            Me.columnDocItemRelationID = New Global.System.Data.DataColumn("DocItemRelationID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocItemRelationID)
            Me.columnDocHeaderID = New Global.System.Data.DataColumn("DocHeaderID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocHeaderID)
            Me.columnInsertDate = New Global.System.Data.DataColumn("InsertDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertDate)
            Me.columnInserter = New Global.System.Data.DataColumn("Inserter", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInserter)
            Me.columnUpdateDate = New Global.System.Data.DataColumn("UpdateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateDate)
            Me.columnUpdater = New Global.System.Data.DataColumn("Updater", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdater)
            Me.columnReportDate = New Global.System.Data.DataColumn("ReportDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportDate)
            Me.columnBuyerRef = New Global.System.Data.DataColumn("BuyerRef", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuyerRef)
            Me.columnDocIsValid = New Global.System.Data.DataColumn("DocIsValid", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocIsValid)
            Me.columnMeanMin = New Global.System.Data.DataColumn("MeanMin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeanMin)
            Me.columnMeanMax = New Global.System.Data.DataColumn("MeanMax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeanMax)
            Me.columnBaseWeight = New Global.System.Data.DataColumn("BaseWeight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseWeight)
            Me.columnPriceUp = New Global.System.Data.DataColumn("PriceUp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceUp)
            Me.columnWeightUp = New Global.System.Data.DataColumn("WeightUp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeightUp)
            Me.columnBaseBuyMonth = New Global.System.Data.DataColumn("BaseBuyMonth", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseBuyMonth)
            Me.columnBuyIsFix = New Global.System.Data.DataColumn("BuyIsFix", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuyIsFix)
            Me.columnBuyFix = New Global.System.Data.DataColumn("BuyFix", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuyFix)
            Me.columnBuyPercent = New Global.System.Data.DataColumn("BuyPercent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuyPercent)
            Me.columnBaseSellMonth = New Global.System.Data.DataColumn("BaseSellMonth", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseSellMonth)
            Me.columnSellIsFix = New Global.System.Data.DataColumn("SellIsFix", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSellIsFix)
            Me.columnSellFix = New Global.System.Data.DataColumn("SellFix", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSellFix)
            Me.columnSellPercent = New Global.System.Data.DataColumn("SellPercent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSellPercent)
            Me.columnMorghdari = New Global.System.Data.DataColumn("Morghdari", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMorghdari)
            Me.columnBuyDays = New Global.System.Data.DataColumn("BuyDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuyDays)
            Me.columnSellDays = New Global.System.Data.DataColumn("SellDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSellDays)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnZayeat = New Global.System.Data.DataColumn("Zayeat", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZayeat)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            Me.columnNumber.AllowDBNull = false
            Me.columnOrderDate.AllowDBNull = false
            Me.columnFormPrice.AllowDBNull = false
            Me.columnBasePrice.AllowDBNull = false
            Me.columnPrintCount.AllowDBNull = false
            Me.columnOrderTotalID.AllowDBNull = false
            Me.columnOrderControlID.AllowDBNull = false
            Me.columnOrderDetailID1.AllowDBNull = false
            Me.columnOrderDetailID2.AllowDBNull = false
            Me.columnSellerTotalID.AllowDBNull = false
            Me.columnSellerControlID.AllowDBNull = false
            Me.columnSellerDetailID1.AllowDBNull = false
            Me.columnSellerDetailID2.AllowDBNull = false
            Me.columnBuyerTotalID.AllowDBNull = false
            Me.columnBuyerControlID.AllowDBNull = false
            Me.columnBuyerDetailID1.AllowDBNull = false
            Me.columnBuyerDetailID2.AllowDBNull = false
            Me.columnRequest.AllowDBNull = false
            Me.columnBox.AllowDBNull = false
            Me.columnEachBox.AllowDBNull = false
            Me.columnUsedMean.AllowDBNull = false
            Me.columnBuyType.AllowDBNull = false
            Me.columnBuyPrice.AllowDBNull = false
            Me.columnBuyPriceTypeAdd.AllowDBNull = false
            Me.columnSellType.AllowDBNull = false
            Me.columnSellPrice.AllowDBNull = false
            Me.columnSellPriceTypeAdd.AllowDBNull = false
            Me.columnTruckNo.AllowDBNull = false
            Me.columnTruckNo.MaxLength = 25
            Me.columnTruckRunner.AllowDBNull = false
            Me.columnTruckRunner.MaxLength = 50
            Me.columnTruckBarName.AllowDBNull = false
            Me.columnTruckBarName.MaxLength = 25
            Me.columnTruckTel.AllowDBNull = false
            Me.columnTruckTel.MaxLength = 50
            Me.columnTruckPrice.AllowDBNull = false
            Me.columnTruckPrice2.AllowDBNull = false
            Me.columnTruckTotalID.AllowDBNull = false
            Me.columnTruckControlID.AllowDBNull = false
            Me.columnTruckDetailID1.AllowDBNull = false
            Me.columnTruckDetailID2.AllowDBNull = false
            Me.columnSource.AllowDBNull = false
            Me.columnSource.MaxLength = 100
            Me.columnSendDate.AllowDBNull = false
            Me.columnBuyPayTime.AllowDBNull = false
            Me.columnSellPayTime.AllowDBNull = false
            Me.columnCanceled.AllowDBNull = false
            Me.columnCancelDate.AllowDBNull = false
            Me.columnMelliCode.AllowDBNull = false
            Me.columnMelliCode.MaxLength = 15
            Me.columnCity.AllowDBNull = false
            Me.columnCity.MaxLength = 50
            Me.columnDestination.AllowDBNull = false
            Me.columnDestination.MaxLength = 50
            Me.columnAddress.AllowDBNull = false
            Me.columnAddress.MaxLength = 500
            Me.columnDescription.AllowDBNull = false
            Me.columnDescription.MaxLength = 1000
            Me.columnBuyerPaid.AllowDBNull = false
            Me.columnSellerPaid.AllowDBNull = false
            Me.columnIsPermanent.AllowDBNull = false
            Me.columnDocItemID.AllowDBNull = false
            Me.columnDocItemRelationID.AllowDBNull = false
            Me.columnDocHeaderID.AllowDBNull = false
            Me.columnInsertDate.AllowDBNull = false
            Me.columnInserter.AllowDBNull = false
            Me.columnUpdateDate.AllowDBNull = false
            Me.columnUpdater.AllowDBNull = false
            Me.columnReportDate.AllowDBNull = false
            Me.columnBuyerRef.AllowDBNull = false
            Me.columnDocIsValid.AllowDBNull = false
            Me.columnMeanMin.AllowDBNull = false
            Me.columnMeanMax.AllowDBNull = false
            Me.columnBaseWeight.AllowDBNull = false
            Me.columnPriceUp.AllowDBNull = false
            Me.columnWeightUp.AllowDBNull = false
            Me.columnBaseBuyMonth.AllowDBNull = false
            Me.columnBuyIsFix.AllowDBNull = false
            Me.columnBuyFix.AllowDBNull = false
            Me.columnBuyPercent.AllowDBNull = false
            Me.columnBaseSellMonth.AllowDBNull = false
            Me.columnSellIsFix.AllowDBNull = false
            Me.columnSellFix.AllowDBNull = false
            Me.columnSellPercent.AllowDBNull = false
            Me.columnMorghdari.AllowDBNull = false
            Me.columnMorghdari.MaxLength = 50
            Me.columnBuyDays.AllowDBNull = false
            Me.columnSellDays.AllowDBNull = false
            Me.columnStatus.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewChickenRow() As ChickenRow
            Return CType(Me.NewRow,ChickenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ChickenRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ChickenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ChickenRowChangedEvent) Is Nothing) Then
                RaiseEvent ChickenRowChanged(Me, New ChickenRowChangeEvent(CType(e.Row,ChickenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ChickenRowChangingEvent) Is Nothing) Then
                RaiseEvent ChickenRowChanging(Me, New ChickenRowChangeEvent(CType(e.Row,ChickenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ChickenRowDeletedEvent) Is Nothing) Then
                RaiseEvent ChickenRowDeleted(Me, New ChickenRowChangeEvent(CType(e.Row,ChickenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ChickenRowDeletingEvent) Is Nothing) Then
                RaiseEvent ChickenRowDeleting(Me, New ChickenRowChangeEvent(CType(e.Row,ChickenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveChickenRow(ByVal row As ChickenRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
