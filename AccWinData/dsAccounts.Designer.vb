Partial Public Class dsAccounts
    Inherits Global.System.Data.DataSet
    
    Private tableAccList As AccListDataTable
    
    Private tableAccTotal As AccTotalDataTable
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    Public ReadOnly Property AccList() As AccListDataTable
        Get
            Return Me.tableAccList
        End Get
    End Property
    
    Public ReadOnly Property AccTotal() As AccTotalDataTable
        Get
            Return Me.tableAccTotal
        End Get
    End Property
    
    Private Sub InitClass()
        Me.DataSetName = "dsAccounts"
        Me.EnforceConstraints = true
        Me.tableAccList = New AccListDataTable()
        MyBase.Tables.Add(Me.tableAccList)
        Me.tableAccTotal = New AccTotalDataTable()
        MyBase.Tables.Add(Me.tableAccTotal)
    End Sub
    
    Partial Public Class AccListDataTable
        Inherits Global.System.Data.TypedTableBase(Of AccListRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnTotalID As Global.System.Data.DataColumn
        
        Private columnControlID As Global.System.Data.DataColumn
        
        Private columnDetailID1 As Global.System.Data.DataColumn
        
        Private columnDetailID2 As Global.System.Data.DataColumn
        
        Private columnCode As Global.System.Data.DataColumn
        
        Private columnTitle As Global.System.Data.DataColumn
        
        Private columnRemSumCredit As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "AccList"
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
        
        Public ReadOnly Property CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCode
            End Get
        End Property
        
        Public ReadOnly Property TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle
            End Get
        End Property
        
        Public ReadOnly Property RemSumCreditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemSumCredit
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AccListDataTable = CType(MyBase.Clone,AccListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AccListDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnTotalID = MyBase.Columns("TotalID")
            Me.columnControlID = MyBase.Columns("ControlID")
            Me.columnDetailID1 = MyBase.Columns("DetailID1")
            Me.columnDetailID2 = MyBase.Columns("DetailID2")
            Me.columnCode = MyBase.Columns("Code")
            Me.columnTitle = MyBase.Columns("Title")
            Me.columnRemSumCredit = MyBase.Columns("RemSumCredit")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnTotalID = New Global.System.Data.DataColumn("TotalID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalID)
            Me.columnControlID = New Global.System.Data.DataColumn("ControlID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlID)
            Me.columnDetailID1 = New Global.System.Data.DataColumn("DetailID1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailID1)
            Me.columnDetailID2 = New Global.System.Data.DataColumn("DetailID2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailID2)
            Me.columnCode = New Global.System.Data.DataColumn("Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode)
            Me.columnTitle = New Global.System.Data.DataColumn("Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle)
            Me.columnRemSumCredit = New Global.System.Data.DataColumn("RemSumCredit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemSumCredit)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AccListRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AccListRow)
        End Function
        
    End Class
    
    Partial Public Class AccTotalDataTable
        Inherits Global.System.Data.TypedTableBase(Of AccTotalRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnCode As Global.System.Data.DataColumn
        
        Private columnTitle As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "AccTotal"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCode
            End Get
        End Property
        
        Public ReadOnly Property TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle
            End Get
        End Property
        
        Public Function FindByID(ByVal ID As Long) As AccTotalRow
            Return CType(Me.Rows.Find(New Object() {ID}),AccTotalRow)
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AccTotalDataTable = CType(MyBase.Clone,AccTotalDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AccTotalDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnCode = MyBase.Columns("Code")
            Me.columnTitle = MyBase.Columns("Title")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnCode = New Global.System.Data.DataColumn("Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode)
            Me.columnTitle = New Global.System.Data.DataColumn("Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AccTotalRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AccTotalRow)
        End Function
        
    End Class
    
    Partial Public Class AccListRow
        Inherits Global.System.Data.DataRow
        
        Private tableAccList As AccListDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAccList = CType(Me.Table,AccListDataTable)
        End Sub
        
        Public ReadOnly Property TotalID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAccList.TotalIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalID' in table 'AccList' is DBNull.", e)
                End Try
            End Get
        End Property
        
        Public ReadOnly Property ControlID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAccList.ControlIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ControlID' in table 'AccList' is DBNull.", e)
                End Try
            End Get
        End Property
        
        Public ReadOnly Property DetailID1() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAccList.DetailID1Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DetailID1' in table 'AccList' is DBNull.", e)
                End Try
            End Get
        End Property
        
        Public ReadOnly Property DetailID2() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAccList.DetailID2Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DetailID2' in table 'AccList' is DBNull.", e)
                End Try
            End Get
        End Property
        
        Public ReadOnly Property Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccList.CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Code' in table 'AccList' is DBNull.", e)
                End Try
            End Get
        End Property
        
        Public ReadOnly Property Title() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccList.TitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Title' in table 'AccList' is DBNull.", e)
                End Try
            End Get
        End Property
        
        Public Function IsRemSumCreditNull() As Boolean
            Return Me.IsNull(Me.tableAccList.RemSumCreditColumn)
        End Function
        
    End Class
    
    Partial Public Class AccTotalRow
        Inherits Global.System.Data.DataRow
        
        Private tableAccTotal As AccTotalDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAccTotal = CType(Me.Table,AccTotalDataTable)
        End Sub
        
        Public ReadOnly Property Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccTotal.CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Code' in table 'AccTotal' is DBNull.", e)
                End Try
            End Get
        End Property
        
        Public ReadOnly Property Title() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccTotal.TitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Title' in table 'AccTotal' is DBNull.", e)
                End Try
            End Get
        End Property
        
    End Class
    
End Class
