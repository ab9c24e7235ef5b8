Partial Public Class dsChicken
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viwChickenDataTable
        Inherits Global.System.Data.TypedTableBase(Of viwChickenRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReportDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReportDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BuyerRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuyerRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DocIsValidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocIsValid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MeanMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeanMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MeanMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeanMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BaseWeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseWeight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PriceUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceUp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WeightUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeightUp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BaseBuyMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseBuyMonth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BuyIsFixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuyIsFix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BuyFixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuyFix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BuyPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuyPercent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BaseSellMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseSellMonth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SellIsFixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSellIsFix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SellFixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSellFix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SellPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSellPercent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MorghdariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMorghdari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BuyDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuyDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SellDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSellDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SelectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSelected
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SellerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSellerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OrderNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BuyerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuyerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TedadStrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTedadStr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BuyTypeStrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuyTypeStr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SellTypeStrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSellTypeStr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DocNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SendDatePerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSendDatePer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BuyPayTimePerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuyPayTimePer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SellPayTimePerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSellPayTimePer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CancelDatePerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCancelDatePer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InsertDatePerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsertDatePer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InserterNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInserterName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UpdateDatePerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdateDatePer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UpdaterNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdaterName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReportDateStrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReportDateStr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OrderDateStrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderDateStr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As viwChickenRow
            Get
                Return CType(Me.Rows(index),viwChickenRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event viwChickenRowChanging As viwChickenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event viwChickenRowChanged As viwChickenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event viwChickenRowDeleting As viwChickenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event viwChickenRowDeleted As viwChickenRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddviwChickenRow(ByVal row As viwChickenRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddviwChickenRow( _
                    ByVal Number As Long,  _
                    ByVal OrderDate As Date,  _
                    ByVal FormPrice As Decimal,  _
                    ByVal BasePrice As Decimal,  _
                    ByVal PrintCount As Integer,  _
                    ByVal OrderTotalID As Long,  _
                    ByVal OrderControlID As Long,  _
                    ByVal OrderDetailID1 As Long,  _
                    ByVal OrderDetailID2 As Long,  _
                    ByVal SellerTotalID As Long,  _
                    ByVal SellerControlID As Long,  _
                    ByVal SellerDetailID1 As Long,  _
                    ByVal SellerDetailID2 As Long,  _
                    ByVal BuyerTotalID As Long,  _
                    ByVal BuyerControlID As Long,  _
                    ByVal BuyerDetailID1 As Long,  _
                    ByVal BuyerDetailID2 As Long,  _
                    ByVal Request As Decimal,  _
                    ByVal Box As Integer,  _
                    ByVal EachBox As Integer,  _
                    ByVal TotalCount As Integer,  _
                    ByVal Mean As Decimal,  _
                    ByVal UsedMean As Decimal,  _
                    ByVal BuyType As Integer,  _
                    ByVal BuyPrice As Decimal,  _
                    ByVal BuyPriceTypeAdd As Decimal,  _
                    ByVal BuyPriceActual As Decimal,  _
                    ByVal SellType As Integer,  _
                    ByVal SellPrice As Decimal,  _
                    ByVal SellPriceTypeAdd As Decimal,  _
                    ByVal SellPriceActual As Decimal,  _
                    ByVal TruckNo As String,  _
                    ByVal TruckRunner As String,  _
                    ByVal TruckBarName As String,  _
                    ByVal TruckTel As String,  _
                    ByVal TruckPrice As Decimal,  _
                    ByVal TruckPrice2 As Decimal,  _
                    ByVal TruckTotalID As Long,  _
                    ByVal TruckControlID As Long,  _
                    ByVal TruckDetailID1 As Long,  _
                    ByVal TruckDetailID2 As Long,  _
                    ByVal Source As String,  _
                    ByVal SendDate As Date,  _
                    ByVal BuyPayTime As Date,  _
                    ByVal SellPayTime As Date,  _
                    ByVal Canceled As Boolean,  _
                    ByVal CancelDate As Date,  _
                    ByVal MelliCode As String,  _
                    ByVal City As String,  _
                    ByVal Destination As String,  _
                    ByVal Address As String,  _
                    ByVal Description As String,  _
                    ByVal BuyerPaid As Boolean,  _
                    ByVal SellerPaid As Boolean,  _
                    ByVal IsPermanent As Boolean,  _
                    ByVal parentAccDocItemRowByFK_AccDocItem_viwChicken As AccDocItemRow,  _
                    ByVal DocItemRelationID As Integer,  _
                    ByVal DocHeaderID As Long,  _
                    ByVal InsertDate As Date,  _
                    ByVal Inserter As Long,  _
                    ByVal UpdateDate As Date,  _
                    ByVal Updater As Long,  _
                    ByVal ReportDate As Date,  _
                    ByVal BuyerRef As Long,  _
                    ByVal DocIsValid As Boolean,  _
                    ByVal MeanMin As Decimal,  _
                    ByVal MeanMax As Decimal,  _
                    ByVal BaseWeight As Decimal,  _
                    ByVal PriceUp As Decimal,  _
                    ByVal WeightUp As Decimal,  _
                    ByVal BaseBuyMonth As Decimal,  _
                    ByVal BuyIsFix As Boolean,  _
                    ByVal BuyFix As Decimal,  _
                    ByVal BuyPercent As Decimal,  _
                    ByVal BaseSellMonth As Decimal,  _
                    ByVal SellIsFix As Boolean,  _
                    ByVal SellFix As Decimal,  _
                    ByVal SellPercent As Decimal,  _
                    ByVal Morghdari As String,  _
                    ByVal BuyDays As Integer,  _
                    ByVal SellDays As Integer,  _
                    ByVal Status As Integer,  _
                    ByVal Selected As Boolean,  _
                    ByVal SellerName As String,  _
                    ByVal OrderName As String,  _
                    ByVal BuyerName As String,  _
                    ByVal TedadStr As String,  _
                    ByVal BuyTypeStr As String,  _
                    ByVal SellTypeStr As String,  _
                    ByVal DocNumber As Long,  _
                    ByVal SendDatePer As String,  _
                    ByVal BuyPayTimePer As String,  _
                    ByVal SellPayTimePer As String,  _
                    ByVal CancelDatePer As String,  _
                    ByVal InsertDatePer As String,  _
                    ByVal InserterName As String,  _
                    ByVal UpdateDatePer As String,  _
                    ByVal UpdaterName As String,  _
                    ByVal ReportDateStr As String,  _
                    ByVal OrderDateStr As String) As viwChickenRow
            Dim rowviwChickenRow As viwChickenRow = CType(Me.NewRow,viwChickenRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Number, OrderDate, FormPrice, BasePrice, PrintCount, OrderTotalID, OrderControlID, OrderDetailID1, OrderDetailID2, SellerTotalID, SellerControlID, SellerDetailID1, SellerDetailID2, BuyerTotalID, BuyerControlID, BuyerDetailID1, BuyerDetailID2, Request, Box, EachBox, TotalCount, Mean, UsedMean, BuyType, BuyPrice, BuyPriceTypeAdd, BuyPriceActual, SellType, SellPrice, SellPriceTypeAdd, SellPriceActual, TruckNo, TruckRunner, TruckBarName, TruckTel, TruckPrice, TruckPrice2, TruckTotalID, TruckControlID, TruckDetailID1, TruckDetailID2, Source, SendDate, BuyPayTime, SellPayTime, Canceled, CancelDate, MelliCode, City, Destination, Address, Description, BuyerPaid, SellerPaid, IsPermanent, Nothing, DocItemRelationID, DocHeaderID, InsertDate, Inserter, UpdateDate, Updater, ReportDate, BuyerRef, DocIsValid, MeanMin, MeanMax, BaseWeight, PriceUp, WeightUp, BaseBuyMonth, BuyIsFix, BuyFix, BuyPercent, BaseSellMonth, SellIsFix, SellFix, SellPercent, Morghdari, BuyDays, SellDays, Status, Selected, SellerName, OrderName, BuyerName, TedadStr, BuyTypeStr, SellTypeStr, DocNumber, SendDatePer, BuyPayTimePer, SellPayTimePer, CancelDatePer, InsertDatePer, InserterName, UpdateDatePer, UpdaterName, ReportDateStr, OrderDateStr}
            If (Not (parentAccDocItemRowByFK_AccDocItem_viwChicken) Is Nothing) Then
                columnValuesArray(56) = parentAccDocItemRowByFK_AccDocItem_viwChicken(0)
            End If
            rowviwChickenRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowviwChickenRow)
            Return rowviwChickenRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Long) As viwChickenRow
            Return CType(Me.Rows.Find(New Object() {ID}),viwChickenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As viwChickenDataTable = CType(MyBase.Clone,viwChickenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New viwChickenDataTable()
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
            Me.columnSelected = MyBase.Columns("Selected")
            Me.columnSellerName = MyBase.Columns("SellerName")
            Me.columnOrderName = MyBase.Columns("OrderName")
            Me.columnBuyerName = MyBase.Columns("BuyerName")
            Me.columnTedadStr = MyBase.Columns("TedadStr")
            Me.columnBuyTypeStr = MyBase.Columns("BuyTypeStr")
            Me.columnSellTypeStr = MyBase.Columns("SellTypeStr")
            Me.columnDocNumber = MyBase.Columns("DocNumber")
            Me.columnSendDatePer = MyBase.Columns("SendDatePer")
            Me.columnBuyPayTimePer = MyBase.Columns("BuyPayTimePer")
            Me.columnSellPayTimePer = MyBase.Columns("SellPayTimePer")
            Me.columnCancelDatePer = MyBase.Columns("CancelDatePer")
            Me.columnInsertDatePer = MyBase.Columns("InsertDatePer")
            Me.columnInserterName = MyBase.Columns("InserterName")
            Me.columnUpdateDatePer = MyBase.Columns("UpdateDatePer")
            Me.columnUpdaterName = MyBase.Columns("UpdaterName")
            Me.columnReportDateStr = MyBase.Columns("ReportDateStr")
            Me.columnOrderDateStr = MyBase.Columns("OrderDateStr")
        End Sub
        
    End Class
    
End Class
