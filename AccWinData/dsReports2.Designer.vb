Partial Public Class dsReports2
    Inherits Global.System.Data.DataSet
    
    Private tableViwSellFactorDetail As ViwSellFactorDetailDataTable
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    Public ReadOnly Property ViwSellFactorDetail() As ViwSellFactorDetailDataTable
        Get
            Return Me.tableViwSellFactorDetail
        End Get
    End Property
    
    Private Sub InitClass()
        Me.DataSetName = "dsReports2"
        Me.EnforceConstraints = true
        Me.tableViwSellFactorDetail = New ViwSellFactorDetailDataTable()
        MyBase.Tables.Add(Me.tableViwSellFactorDetail)
    End Sub
    
    Partial Public Class ViwSellFactorDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of ViwSellFactorDetailRow)
        
        Private columnTrucksDocHeaderID As Global.System.Data.DataColumn
        
        Private columnTrucksDocItemRelationID As Global.System.Data.DataColumn
        
        Private columnSellerTotalID As Global.System.Data.DataColumn
        
        Private columnSellerControlID As Global.System.Data.DataColumn
        
        Private columnSellerDetailID1 As Global.System.Data.DataColumn
        
        Private columnSellerDetailID2 As Global.System.Data.DataColumn
        
        Private columnBuyerTotalID As Global.System.Data.DataColumn
        
        Private columnBuyerControlID As Global.System.Data.DataColumn
        
        Private columnBuyerDetailID1 As Global.System.Data.DataColumn
        
        Private columnBuyerDetailID2 As Global.System.Data.DataColumn
        
        Private columnBuyType As Global.System.Data.DataColumn
        
        Private columnBuyTime As Global.System.Data.DataColumn
        
        Private columnSellType As Global.System.Data.DataColumn
        
        Private columnSellTime As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "ViwSellFactorDetail"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property SellerTotalIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSellerTotalID
            End Get
        End Property
        
        Public ReadOnly Property SellerControlIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSellerControlID
            End Get
        End Property
        
        Public ReadOnly Property SellerDetailID1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSellerDetailID1
            End Get
        End Property
        
        Public ReadOnly Property SellerDetailID2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSellerDetailID2
            End Get
        End Property
        
        Public ReadOnly Property BuyerTotalIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuyerTotalID
            End Get
        End Property
        
        Public ReadOnly Property BuyerControlIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuyerControlID
            End Get
        End Property
        
        Public ReadOnly Property BuyerDetailID1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuyerDetailID1
            End Get
        End Property
        
        Public ReadOnly Property BuyerDetailID2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuyerDetailID2
            End Get
        End Property
        
        Public ReadOnly Property BuyTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuyType
            End Get
        End Property
        
        Public ReadOnly Property BuyTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuyTime
            End Get
        End Property
        
        Public ReadOnly Property SellTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSellType
            End Get
        End Property
        
        Public ReadOnly Property SellTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSellTime
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ViwSellFactorDetailDataTable = CType(MyBase.Clone,ViwSellFactorDetailDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ViwSellFactorDetailDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnTrucksDocHeaderID = MyBase.Columns("TrucksDocHeaderID")
            Me.columnTrucksDocItemRelationID = MyBase.Columns("TrucksDocItemRelationID")
            Me.columnSellerTotalID = MyBase.Columns("SellerTotalID")
            Me.columnSellerControlID = MyBase.Columns("SellerControlID")
            Me.columnSellerDetailID1 = MyBase.Columns("SellerDetailID1")
            Me.columnSellerDetailID2 = MyBase.Columns("SellerDetailID2")
            Me.columnBuyerTotalID = MyBase.Columns("BuyerTotalID")
            Me.columnBuyerControlID = MyBase.Columns("BuyerControlID")
            Me.columnBuyerDetailID1 = MyBase.Columns("BuyerDetailID1")
            Me.columnBuyerDetailID2 = MyBase.Columns("BuyerDetailID2")
            Me.columnBuyType = MyBase.Columns("BuyType")
            Me.columnBuyTime = MyBase.Columns("BuyTime")
            Me.columnSellType = MyBase.Columns("SellType")
            Me.columnSellTime = MyBase.Columns("SellTime")
        End Sub
        
        Private Sub InitClass()
            Me.columnTrucksDocHeaderID = New Global.System.Data.DataColumn("TrucksDocHeaderID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrucksDocHeaderID)
            Me.columnTrucksDocItemRelationID = New Global.System.Data.DataColumn("TrucksDocItemRelationID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrucksDocItemRelationID)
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
            Me.columnBuyType = New Global.System.Data.DataColumn("BuyType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuyType)
            Me.columnBuyTime = New Global.System.Data.DataColumn("BuyTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuyTime)
            Me.columnSellType = New Global.System.Data.DataColumn("SellType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSellType)
            Me.columnSellTime = New Global.System.Data.DataColumn("SellTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSellTime)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ViwSellFactorDetailRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ViwSellFactorDetailRow)
        End Function
        
    End Class
    
    Partial Public Class ViwSellFactorDetailRow
        Inherits Global.System.Data.DataRow
        
        Private tableViwSellFactorDetail As ViwSellFactorDetailDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableViwSellFactorDetail = CType(Me.Table,ViwSellFactorDetailDataTable)
        End Sub
        
        Public ReadOnly Property SellerTotalID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableViwSellFactorDetail.SellerTotalIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SellerTotalID' in table 'ViwSellFactorDetail' is DBNull.", e)
                End Try
            End Get
        End Property
        
        Public ReadOnly Property SellerControlID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableViwSellFactorDetail.SellerControlIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SellerControlID' in table 'ViwSellFactorDetail' is DBNull.", e)
                End Try
            End Get
        End Property
        
        Public ReadOnly Property SellerDetailID1() As Long
            Get
                Try 
                    Return CType(Me(Me.tableViwSellFactorDetail.SellerDetailID1Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SellerDetailID1' in table 'ViwSellFactorDetail' is DBNull.", e)
                End Try
            End Get
        End Property
        
        Public ReadOnly Property SellerDetailID2() As Long
            Get
                Try 
                    Return CType(Me(Me.tableViwSellFactorDetail.SellerDetailID2Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SellerDetailID2' in table 'ViwSellFactorDetail' is DBNull.", e)
                End Try
            End Get
        End Property
        
        Public ReadOnly Property BuyerTotalID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableViwSellFactorDetail.BuyerTotalIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerTotalID' in table 'ViwSellFactorDetail' is DBNull.", e)
                End Try
            End Get
        End Property
        
        Public ReadOnly Property BuyerControlID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableViwSellFactorDetail.BuyerControlIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerControlID' in table 'ViwSellFactorDetail' is DBNull.", e)
                End Try
            End Get
        End Property
        
        Public ReadOnly Property BuyerDetailID1() As Long
            Get
                Try 
                    Return CType(Me(Me.tableViwSellFactorDetail.BuyerDetailID1Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerDetailID1' in table 'ViwSellFactorDetail' is DBNull.", e)
                End Try
            End Get
        End Property
        
        Public ReadOnly Property BuyerDetailID2() As Long
            Get
                Try 
                    Return CType(Me(Me.tableViwSellFactorDetail.BuyerDetailID2Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerDetailID2' in table 'ViwSellFactorDetail' is DBNull.", e)
                End Try
            End Get
        End Property
        
        Public ReadOnly Property BuyType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableViwSellFactorDetail.BuyTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuyType' in table 'ViwSellFactorDetail' is DBNull.", e)
                End Try
            End Get
        End Property
        
        Public ReadOnly Property BuyTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableViwSellFactorDetail.BuyTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuyTime' in table 'ViwSellFactorDetail' is DBNull.", e)
                End Try
            End Get
        End Property
        
        Public ReadOnly Property SellType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableViwSellFactorDetail.SellTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SellType' in table 'ViwSellFactorDetail' is DBNull.", e)
                End Try
            End Get
        End Property
        
        Public ReadOnly Property SellTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableViwSellFactorDetail.SellTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SellTime' in table 'ViwSellFactorDetail' is DBNull.", e)
                End Try
            End Get
        End Property
        
    End Class
    
End Class
