Partial Public Class dsFactor
    Inherits Global.System.Data.DataSet
    
    Private tableAccFactor As AccFactorDataTable
    
    Private tableAccFactorDetail As AccFactorDetailDataTable
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    Public ReadOnly Property AccFactor() As AccFactorDataTable
        Get
            Return Me.tableAccFactor
        End Get
    End Property
    
    Public ReadOnly Property AccFactorDetail() As AccFactorDetailDataTable
        Get
            Return Me.tableAccFactorDetail
        End Get
    End Property
    
    Private Sub InitClass()
        Me.DataSetName = "dsFactor"
        Me.EnforceConstraints = true
        Me.tableAccFactor = New AccFactorDataTable()
        MyBase.Tables.Add(Me.tableAccFactor)
        Me.tableAccFactorDetail = New AccFactorDetailDataTable()
        MyBase.Tables.Add(Me.tableAccFactorDetail)
    End Sub
    
    Partial Public Class AccFactorDataTable
        Inherits Global.System.Data.TypedTableBase(Of AccFactorRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnPayType As Global.System.Data.DataColumn
        
        Private columnPayTime As Global.System.Data.DataColumn
        
        Private columnPersonTotalID As Global.System.Data.DataColumn
        
        Private columnPersonControlID As Global.System.Data.DataColumn
        
        Private columnPersonDetailID1 As Global.System.Data.DataColumn
        
        Private columnPersonDetailID2 As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "AccFactor"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property PayTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayTime
            End Get
        End Property
        
        Public ReadOnly Property PersonTotalIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersonTotalID
            End Get
        End Property
        
        Public ReadOnly Property PersonControlIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersonControlID
            End Get
        End Property
        
        Public ReadOnly Property PersonDetailID1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersonDetailID1
            End Get
        End Property
        
        Public ReadOnly Property PersonDetailID2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersonDetailID2
            End Get
        End Property
        
        Public Function FindByID(ByVal ID As Long) As AccFactorRow
            Return CType(Me.Rows.Find(New Object() {ID}),AccFactorRow)
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AccFactorDataTable = CType(MyBase.Clone,AccFactorDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AccFactorDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnPayType = MyBase.Columns("PayType")
            Me.columnPayTime = MyBase.Columns("PayTime")
            Me.columnPersonTotalID = MyBase.Columns("PersonTotalID")
            Me.columnPersonControlID = MyBase.Columns("PersonControlID")
            Me.columnPersonDetailID1 = MyBase.Columns("PersonDetailID1")
            Me.columnPersonDetailID2 = MyBase.Columns("PersonDetailID2")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnPayType = New Global.System.Data.DataColumn("PayType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayType)
            Me.columnPayTime = New Global.System.Data.DataColumn("PayTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayTime)
            Me.columnPersonTotalID = New Global.System.Data.DataColumn("PersonTotalID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonTotalID)
            Me.columnPersonControlID = New Global.System.Data.DataColumn("PersonControlID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonControlID)
            Me.columnPersonDetailID1 = New Global.System.Data.DataColumn("PersonDetailID1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonDetailID1)
            Me.columnPersonDetailID2 = New Global.System.Data.DataColumn("PersonDetailID2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonDetailID2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AccFactorRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AccFactorRow)
        End Function
        
    End Class
    
    Partial Public Class AccFactorDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of AccFactorDetailRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnFactorID As Global.System.Data.DataColumn
        
        Private columnDocItemID As Global.System.Data.DataColumn
        
        Private columnDocItemRelationID As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "AccFactorDetail"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property FactorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactorID
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AccFactorDetailDataTable = CType(MyBase.Clone,AccFactorDetailDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AccFactorDetailDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnFactorID = MyBase.Columns("FactorID")
            Me.columnDocItemID = MyBase.Columns("DocItemID")
            Me.columnDocItemRelationID = MyBase.Columns("DocItemRelationID")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnFactorID = New Global.System.Data.DataColumn("FactorID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactorID)
            Me.columnDocItemID = New Global.System.Data.DataColumn("DocItemID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocItemID)
            Me.columnDocItemRelationID = New Global.System.Data.DataColumn("DocItemRelationID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocItemRelationID)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AccFactorDetailRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AccFactorDetailRow)
        End Function
        
    End Class
    
    Partial Public Class AccFactorRow
        Inherits Global.System.Data.DataRow
        
        Private tableAccFactor As AccFactorDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAccFactor = CType(Me.Table,AccFactorDataTable)
        End Sub
        
        Public ReadOnly Property PersonTotalID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAccFactor.PersonTotalIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PersonTotalID' in table 'AccFactor' is DBNull.", e)
                End Try
            End Get
        End Property
        
        Public ReadOnly Property PersonControlID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAccFactor.PersonControlIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PersonControlID' in table 'AccFactor' is DBNull.", e)
                End Try
            End Get
        End Property
        
        Public ReadOnly Property PersonDetailID1() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAccFactor.PersonDetailID1Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PersonDetailID1' in table 'AccFactor' is DBNull.", e)
                End Try
            End Get
        End Property
        
        Public ReadOnly Property PersonDetailID2() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAccFactor.PersonDetailID2Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PersonDetailID2' in table 'AccFactor' is DBNull.", e)
                End Try
            End Get
        End Property
        
        Public ReadOnly Property PayTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccFactor.PayTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayTime' in table 'AccFactor' is DBNull.", e)
                End Try
            End Get
        End Property
        
    End Class
    
    Partial Public Class AccFactorDetailRow
        Inherits Global.System.Data.DataRow
        
        Private tableAccFactorDetail As AccFactorDetailDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAccFactorDetail = CType(Me.Table,AccFactorDetailDataTable)
        End Sub
        
        Public ReadOnly Property FactorID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAccFactorDetail.FactorIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FactorID' in table 'AccFactorDetail' is DBNull.", e)
                End Try
            End Get
        End Property
        
    End Class
    
End Class
