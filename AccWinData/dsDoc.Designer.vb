Partial Public Class dsDoc
    Inherits Global.System.Data.DataSet
    
    Private tableAccSelAndBuyForm1 As AccSelAndBuyForm1DataTable
    
    Private tableAccChequeAccounts As AccChequeAccountsDataTable
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    Public ReadOnly Property AccSelAndBuyForm1() As AccSelAndBuyForm1DataTable
        Get
            Return Me.tableAccSelAndBuyForm1
        End Get
    End Property
    
    Public ReadOnly Property AccChequeAccounts() As AccChequeAccountsDataTable
        Get
            Return Me.tableAccChequeAccounts
        End Get
    End Property
    
    Private Sub InitClass()
        Me.DataSetName = "dsDoc"
        Me.EnforceConstraints = true
        Me.tableAccSelAndBuyForm1 = New AccSelAndBuyForm1DataTable()
        MyBase.Tables.Add(Me.tableAccSelAndBuyForm1)
        Me.tableAccChequeAccounts = New AccChequeAccountsDataTable()
        MyBase.Tables.Add(Me.tableAccChequeAccounts)
    End Sub
    
    Partial Public Class AccSelAndBuyForm1DataTable
        Inherits Global.System.Data.TypedTableBase(Of AccSelAndBuyForm1Row)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnDocItemID As Global.System.Data.DataColumn
        
        Private columnTotalID As Global.System.Data.DataColumn
        
        Private columnControlID As Global.System.Data.DataColumn
        
        Private columnDetailID1 As Global.System.Data.DataColumn
        
        Private columnDetailID2 As Global.System.Data.DataColumn
        
        Private columnTimeType As Global.System.Data.DataColumn
        
        Private columnTime As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "AccSelAndBuyForm1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property TimeTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeType
            End Get
        End Property
        
        Public ReadOnly Property TimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTime
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AccSelAndBuyForm1DataTable = CType(MyBase.Clone,AccSelAndBuyForm1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AccSelAndBuyForm1DataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnDocItemID = MyBase.Columns("DocItemID")
            Me.columnTotalID = MyBase.Columns("TotalID")
            Me.columnControlID = MyBase.Columns("ControlID")
            Me.columnDetailID1 = MyBase.Columns("DetailID1")
            Me.columnDetailID2 = MyBase.Columns("DetailID2")
            Me.columnTimeType = MyBase.Columns("TimeType")
            Me.columnTime = MyBase.Columns("Time")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnDocItemID = New Global.System.Data.DataColumn("DocItemID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocItemID)
            Me.columnTotalID = New Global.System.Data.DataColumn("TotalID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalID)
            Me.columnControlID = New Global.System.Data.DataColumn("ControlID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlID)
            Me.columnDetailID1 = New Global.System.Data.DataColumn("DetailID1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailID1)
            Me.columnDetailID2 = New Global.System.Data.DataColumn("DetailID2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailID2)
            Me.columnTimeType = New Global.System.Data.DataColumn("TimeType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeType)
            Me.columnTime = New Global.System.Data.DataColumn("Time", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTime)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AccSelAndBuyForm1Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AccSelAndBuyForm1Row)
        End Function
        
    End Class
    
    Partial Public Class AccChequeAccountsDataTable
        Inherits Global.System.Data.TypedTableBase(Of AccChequeAccountsRow)
        
        Private columnRowNumber As Global.System.Data.DataColumn
        
        Private columnTotalID As Global.System.Data.DataColumn
        
        Private columnControlID As Global.System.Data.DataColumn
        
        Private columnDetailID1 As Global.System.Data.DataColumn
        
        Private columnDetailID2 As Global.System.Data.DataColumn
        
        Private columnChequeValue As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "AccChequeAccounts"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property TotalIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalID
            End Get
        End Property
        
        Public ReadOnly Property ControlIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlID
            End Get
        End Property
        
        Public ReadOnly Property DetailID1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailID1
            End Get
        End Property
        
        Public ReadOnly Property DetailID2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailID2
            End Get
        End Property
        
        Public ReadOnly Property ChequeValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChequeValue
            End Get
        End Property
        
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Function AddAccChequeAccountsRow( _
                    ByVal RowNumber As Integer,  _
                    ByVal TotalID As Long,  _
                    ByVal ControlID As Long,  _
                    ByVal DetailID1 As Long,  _
                    ByVal DetailID2 As Long,  _
                    ByVal ChequeValue As Decimal,  _
                    ByVal Type As Integer) As AccChequeAccountsRow
            Dim rowAccChequeAccountsRow As AccChequeAccountsRow = CType(Me.NewRow,AccChequeAccountsRow)
            Dim columnValuesArray() As Object = New Object() {RowNumber, TotalID, ControlID, DetailID1, DetailID2, ChequeValue, Type}
            rowAccChequeAccountsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAccChequeAccountsRow)
            Return rowAccChequeAccountsRow
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AccChequeAccountsDataTable = CType(MyBase.Clone,AccChequeAccountsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AccChequeAccountsDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnRowNumber = MyBase.Columns("RowNumber")
            Me.columnTotalID = MyBase.Columns("TotalID")
            Me.columnControlID = MyBase.Columns("ControlID")
            Me.columnDetailID1 = MyBase.Columns("DetailID1")
            Me.columnDetailID2 = MyBase.Columns("DetailID2")
            Me.columnChequeValue = MyBase.Columns("ChequeValue")
            Me.columnType = MyBase.Columns("Type")
        End Sub
        
        Private Sub InitClass()
            Me.columnRowNumber = New Global.System.Data.DataColumn("RowNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowNumber)
            Me.columnTotalID = New Global.System.Data.DataColumn("TotalID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalID)
            Me.columnControlID = New Global.System.Data.DataColumn("ControlID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlID)
            Me.columnDetailID1 = New Global.System.Data.DataColumn("DetailID1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailID1)
            Me.columnDetailID2 = New Global.System.Data.DataColumn("DetailID2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailID2)
            Me.columnChequeValue = New Global.System.Data.DataColumn("ChequeValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChequeValue)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AccChequeAccountsRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AccChequeAccountsRow)
        End Function
        
    End Class
    
    Partial Public Class AccSelAndBuyForm1Row
        Inherits Global.System.Data.DataRow
        
        Private tableAccSelAndBuyForm1 As AccSelAndBuyForm1DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAccSelAndBuyForm1 = CType(Me.Table,AccSelAndBuyForm1DataTable)
        End Sub
        
        Public ReadOnly Property TimeType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccSelAndBuyForm1.TimeTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeType' in table 'AccSelAndBuyForm1' is DBNull.", e)
                End Try
            End Get
        End Property
        
        Public ReadOnly Property Time() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccSelAndBuyForm1.TimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Time' in table 'AccSelAndBuyForm1' is DBNull.", e)
                End Try
            End Get
        End Property
        
    End Class
    
    Partial Public Class AccChequeAccountsRow
        Inherits Global.System.Data.DataRow
        
        Private tableAccChequeAccounts As AccChequeAccountsDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAccChequeAccounts = CType(Me.Table,AccChequeAccountsDataTable)
        End Sub
        
        Public ReadOnly Property TotalID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAccChequeAccounts.TotalIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalID' in table 'AccChequeAccounts' is DBNull.", e)
                End Try
            End Get
        End Property
        
        Public ReadOnly Property ControlID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAccChequeAccounts.ControlIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ControlID' in table 'AccChequeAccounts' is DBNull.", e)
                End Try
            End Get
        End Property
        
        Public ReadOnly Property DetailID1() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAccChequeAccounts.DetailID1Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DetailID1' in table 'AccChequeAccounts' is DBNull.", e)
                End Try
            End Get
        End Property
        
        Public ReadOnly Property DetailID2() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAccChequeAccounts.DetailID2Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DetailID2' in table 'AccChequeAccounts' is DBNull.", e)
                End Try
            End Get
        End Property
        
        Public ReadOnly Property ChequeValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAccChequeAccounts.ChequeValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChequeValue' in table 'AccChequeAccounts' is DBNull.", e)
                End Try
            End Get
        End Property
        
        Public Property Type() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccChequeAccounts.TypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type' in table 'AccChequeAccounts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccChequeAccounts.TypeColumn) = value
            End Set
        End Property
        
        Public Function IsTypeNull() As Boolean
            Return Me.IsNull(Me.tableAccChequeAccounts.TypeColumn)
        End Function
        
    End Class
    
End Class
