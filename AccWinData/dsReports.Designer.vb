Partial Public Class dsReports
    Inherits Global.System.Data.DataSet
    
    Private tableAccDocumentGoods As AccDocumentGoodsDataTable
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    Public ReadOnly Property AccDocumentGoods() As AccDocumentGoodsDataTable
        Get
            Return Me.tableAccDocumentGoods
        End Get
    End Property
    
    Private Sub InitClass()
        Me.DataSetName = "dsReports"
        Me.EnforceConstraints = true
        Me.tableAccDocumentGoods = New AccDocumentGoodsDataTable()
        MyBase.Tables.Add(Me.tableAccDocumentGoods)
    End Sub
    
    Partial Public Class AccDocumentGoodsDataTable
        Inherits Global.System.Data.TypedTableBase(Of AccDocumentGoodsRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnNumber As Global.System.Data.DataColumn
        
        Private columnUserNumber As Global.System.Data.DataColumn
        
        Private columnDocDate As Global.System.Data.DataColumn
        
        Private columnFlags As Global.System.Data.DataColumn
        
        Private columnIsPermanent As Global.System.Data.DataColumn
        
        Private columnItemID As Global.System.Data.DataColumn
        
        Private columnTotalID As Global.System.Data.DataColumn
        
        Private columnControlID As Global.System.Data.DataColumn
        
        Private columnDetailID1 As Global.System.Data.DataColumn
        
        Private columnDetailID2 As Global.System.Data.DataColumn
        
        Private columnCredit As Global.System.Data.DataColumn
        
        Private columnDebit As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnEndDate As Global.System.Data.DataColumn
        
        Private columnDocDatePer As Global.System.Data.DataColumn
        
        Private columnEndDatePer As Global.System.Data.DataColumn
        
        Private columnTotalCode As Global.System.Data.DataColumn
        
        Private columnControlCode As Global.System.Data.DataColumn
        
        Private columnDetailCode1 As Global.System.Data.DataColumn
        
        Private columnDetailCode As Global.System.Data.DataColumn
        
        Private columnAccTitle As Global.System.Data.DataColumn
        
        Private columnRelationID As Global.System.Data.DataColumn
        
        Private columnShowOrder As Global.System.Data.DataColumn
        
        Private columnSelected As Global.System.Data.DataColumn
        
        Private columnCostCenter As Global.System.Data.DataColumn
        
        Private columnProject As Global.System.Data.DataColumn
        
        Private columnTempNumber As Global.System.Data.DataColumn
        
        Private columnIsDebit As Global.System.Data.DataColumn
        
        Private columnCompanyName As Global.System.Data.DataColumn
        
        Private columnRemainDebit As Global.System.Data.DataColumn
        
        Private columnRemainCredit As Global.System.Data.DataColumn
        
        Private columnObjectType As Global.System.Data.DataColumn
        
        Private columnObjectID As Global.System.Data.DataColumn
        
        Private columnChequeNumber As Global.System.Data.DataColumn
        
        Private columnChequeValue As Global.System.Data.DataColumn
        
        Private columnReportDate As Global.System.Data.DataColumn
        
        Private columnCostCenterCode As Global.System.Data.DataColumn
        
        Private columnProjectCode As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Private columnForeColor As Global.System.Data.DataColumn
        
        Private columnBackColor As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "AccDocumentGoods"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        Public ReadOnly Property NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumber
            End Get
        End Property
        
        Public ReadOnly Property UserNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserNumber
            End Get
        End Property
        
        Public ReadOnly Property DocDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocDate
            End Get
        End Property
        
        Public ReadOnly Property FlagsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlags
            End Get
        End Property
        
        Public ReadOnly Property IsPermanentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsPermanent
            End Get
        End Property
        
        Public ReadOnly Property ItemIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemID
            End Get
        End Property
        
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
        
        Public ReadOnly Property CreditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCredit
            End Get
        End Property
        
        Public ReadOnly Property DebitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDebit
            End Get
        End Property
        
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        Public ReadOnly Property EndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndDate
            End Get
        End Property
        
        Public ReadOnly Property DocDatePerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocDatePer
            End Get
        End Property
        
        Public ReadOnly Property EndDatePerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndDatePer
            End Get
        End Property
        
        Public ReadOnly Property TotalCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalCode
            End Get
        End Property
        
        Public ReadOnly Property RelationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRelationID
            End Get
        End Property
        
        Public ReadOnly Property ForeColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeColor
            End Get
        End Property
        
        Public ReadOnly Property BackColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBackColor
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As AccDocumentGoodsRow
            Get
                Return CType(Me.Rows(index),AccDocumentGoodsRow)
            End Get
        End Property
        
        Public Function AddAccDocumentGoodsRow( _
                    ByVal ID As Long,  _
                    ByVal Number As Long,  _
                    ByVal UserNumber As Long,  _
                    ByVal DocDate As Date,  _
                    ByVal Flags As Integer,  _
                    ByVal IsPermanent As Boolean,  _
                    ByVal ItemID As Long,  _
                    ByVal TotalID As Long,  _
                    ByVal ControlID As Long,  _
                    ByVal DetailID1 As Long,  _
                    ByVal DetailID2 As Long,  _
                    ByVal Credit As Decimal,  _
                    ByVal Debit As Decimal,  _
                    ByVal Description As String,  _
                    ByVal EndDate As Date,  _
                    ByVal DocDatePer As String,  _
                    ByVal EndDatePer As String,  _
                    ByVal TotalCode As String,  _
                    ByVal ControlCode As String,  _
                    ByVal DetailCode1 As String,  _
                    ByVal DetailCode As String,  _
                    ByVal AccTitle As String,  _
                    ByVal RelationID As Integer,  _
                    ByVal ShowOrder As Integer,  _
                    ByVal Selected As Boolean,  _
                    ByVal CostCenter As Long,  _
                    ByVal Project As Long,  _
                    ByVal TempNumber As Long,  _
                    ByVal IsDebit As Boolean,  _
                    ByVal CompanyName As String,  _
                    ByVal RemainDebit As Decimal,  _
                    ByVal RemainCredit As Decimal,  _
                    ByVal ObjectType As Integer,  _
                    ByVal ObjectID As Long,  _
                    ByVal ChequeNumber As String,  _
                    ByVal ChequeValue As Decimal,  _
                    ByVal ReportDate As Date,  _
                    ByVal CostCenterCode As String,  _
                    ByVal ProjectCode As String,  _
                    ByVal Note As String,  _
                    ByVal ForeColor As Integer,  _
                    ByVal BackColor As Integer) As AccDocumentGoodsRow
            Dim rowAccDocumentGoodsRow As AccDocumentGoodsRow = CType(Me.NewRow,AccDocumentGoodsRow)
            Dim columnValuesArray() As Object = New Object() {ID, Number, UserNumber, DocDate, Flags, IsPermanent, ItemID, TotalID, ControlID, DetailID1, DetailID2, Credit, Debit, Description, EndDate, DocDatePer, EndDatePer, TotalCode, ControlCode, DetailCode1, DetailCode, AccTitle, RelationID, ShowOrder, Selected, CostCenter, Project, TempNumber, IsDebit, CompanyName, RemainDebit, RemainCredit, ObjectType, ObjectID, ChequeNumber, ChequeValue, ReportDate, CostCenterCode, ProjectCode, Note, ForeColor, BackColor}
            rowAccDocumentGoodsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAccDocumentGoodsRow)
            Return rowAccDocumentGoodsRow
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AccDocumentGoodsDataTable = CType(MyBase.Clone,AccDocumentGoodsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AccDocumentGoodsDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnNumber = MyBase.Columns("Number")
            Me.columnUserNumber = MyBase.Columns("UserNumber")
            Me.columnDocDate = MyBase.Columns("DocDate")
            Me.columnFlags = MyBase.Columns("Flags")
            Me.columnIsPermanent = MyBase.Columns("IsPermanent")
            Me.columnItemID = MyBase.Columns("ItemID")
            Me.columnTotalID = MyBase.Columns("TotalID")
            Me.columnControlID = MyBase.Columns("ControlID")
            Me.columnDetailID1 = MyBase.Columns("DetailID1")
            Me.columnDetailID2 = MyBase.Columns("DetailID2")
            Me.columnCredit = MyBase.Columns("Credit")
            Me.columnDebit = MyBase.Columns("Debit")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnEndDate = MyBase.Columns("EndDate")
            Me.columnDocDatePer = MyBase.Columns("DocDatePer")
            Me.columnEndDatePer = MyBase.Columns("EndDatePer")
            Me.columnTotalCode = MyBase.Columns("TotalCode")
            Me.columnControlCode = MyBase.Columns("ControlCode")
            Me.columnDetailCode1 = MyBase.Columns("DetailCode1")
            Me.columnDetailCode = MyBase.Columns("DetailCode")
            Me.columnAccTitle = MyBase.Columns("AccTitle")
            Me.columnRelationID = MyBase.Columns("RelationID")
            Me.columnShowOrder = MyBase.Columns("ShowOrder")
            Me.columnSelected = MyBase.Columns("Selected")
            Me.columnCostCenter = MyBase.Columns("CostCenter")
            Me.columnProject = MyBase.Columns("Project")
            Me.columnTempNumber = MyBase.Columns("TempNumber")
            Me.columnIsDebit = MyBase.Columns("IsDebit")
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnRemainDebit = MyBase.Columns("RemainDebit")
            Me.columnRemainCredit = MyBase.Columns("RemainCredit")
            Me.columnObjectType = MyBase.Columns("ObjectType")
            Me.columnObjectID = MyBase.Columns("ObjectID")
            Me.columnChequeNumber = MyBase.Columns("ChequeNumber")
            Me.columnChequeValue = MyBase.Columns("ChequeValue")
            Me.columnReportDate = MyBase.Columns("ReportDate")
            Me.columnCostCenterCode = MyBase.Columns("CostCenterCode")
            Me.columnProjectCode = MyBase.Columns("ProjectCode")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnForeColor = MyBase.Columns("ForeColor")
            Me.columnBackColor = MyBase.Columns("BackColor")
        End Sub
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnNumber = New Global.System.Data.DataColumn("Number", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumber)
            Me.columnUserNumber = New Global.System.Data.DataColumn("UserNumber", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserNumber)
            Me.columnDocDate = New Global.System.Data.DataColumn("DocDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocDate)
            Me.columnFlags = New Global.System.Data.DataColumn("Flags", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlags)
            Me.columnIsPermanent = New Global.System.Data.DataColumn("IsPermanent", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPermanent)
            Me.columnItemID = New Global.System.Data.DataColumn("ItemID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemID)
            Me.columnTotalID = New Global.System.Data.DataColumn("TotalID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalID)
            Me.columnControlID = New Global.System.Data.DataColumn("ControlID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlID)
            Me.columnDetailID1 = New Global.System.Data.DataColumn("DetailID1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailID1)
            Me.columnDetailID2 = New Global.System.Data.DataColumn("DetailID2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailID2)
            Me.columnCredit = New Global.System.Data.DataColumn("Credit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCredit)
            Me.columnDebit = New Global.System.Data.DataColumn("Debit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDebit)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnEndDate = New Global.System.Data.DataColumn("EndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndDate)
            Me.columnDocDatePer = New Global.System.Data.DataColumn("DocDatePer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocDatePer)
            Me.columnEndDatePer = New Global.System.Data.DataColumn("EndDatePer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndDatePer)
            Me.columnTotalCode = New Global.System.Data.DataColumn("TotalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalCode)
            Me.columnControlCode = New Global.System.Data.DataColumn("ControlCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlCode)
            Me.columnDetailCode1 = New Global.System.Data.DataColumn("DetailCode1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailCode1)
            Me.columnDetailCode = New Global.System.Data.DataColumn("DetailCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailCode)
            Me.columnAccTitle = New Global.System.Data.DataColumn("AccTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccTitle)
            Me.columnRelationID = New Global.System.Data.DataColumn("RelationID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelationID)
            Me.columnShowOrder = New Global.System.Data.DataColumn("ShowOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowOrder)
            Me.columnSelected = New Global.System.Data.DataColumn("Selected", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelected)
            Me.columnCostCenter = New Global.System.Data.DataColumn("CostCenter", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostCenter)
            Me.columnProject = New Global.System.Data.DataColumn("Project", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProject)
            Me.columnTempNumber = New Global.System.Data.DataColumn("TempNumber", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempNumber)
            Me.columnIsDebit = New Global.System.Data.DataColumn("IsDebit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDebit)
            Me.columnCompanyName = New Global.System.Data.DataColumn("CompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyName)
            Me.columnRemainDebit = New Global.System.Data.DataColumn("RemainDebit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemainDebit)
            Me.columnRemainCredit = New Global.System.Data.DataColumn("RemainCredit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemainCredit)
            Me.columnObjectType = New Global.System.Data.DataColumn("ObjectType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObjectType)
            Me.columnObjectID = New Global.System.Data.DataColumn("ObjectID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObjectID)
            Me.columnChequeNumber = New Global.System.Data.DataColumn("ChequeNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChequeNumber)
            Me.columnChequeValue = New Global.System.Data.DataColumn("ChequeValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChequeValue)
            Me.columnReportDate = New Global.System.Data.DataColumn("ReportDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportDate)
            Me.columnCostCenterCode = New Global.System.Data.DataColumn("CostCenterCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostCenterCode)
            Me.columnProjectCode = New Global.System.Data.DataColumn("ProjectCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectCode)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnForeColor = New Global.System.Data.DataColumn("ForeColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeColor)
            Me.columnBackColor = New Global.System.Data.DataColumn("BackColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBackColor)
            Me.columnEndDatePer.DefaultValue = CType("",String)
            Me.columnTotalCode.DefaultValue = CType("",String)
            Me.columnControlCode.DefaultValue = CType("",String)
            Me.columnDetailCode1.DefaultValue = CType("",String)
            Me.columnDetailCode.DefaultValue = CType("",String)
            Me.columnAccTitle.DefaultValue = CType("",String)
            Me.columnRelationID.DefaultValue = CType(0,Integer)
            Me.columnShowOrder.DefaultValue = CType(0,Integer)
            Me.columnCostCenter.DefaultValue = CType(0,Long)
            Me.columnProject.DefaultValue = CType(0,Long)
            Me.columnTempNumber.DefaultValue = CType(0,Long)
            Me.columnIsDebit.Expression = "Debit > 0"
            Me.columnCompanyName.DefaultValue = CType("",String)
            Me.columnRemainDebit.DefaultValue = CType(0,Decimal)
            Me.columnRemainCredit.DefaultValue = CType(0,Decimal)
            Me.columnObjectType.DefaultValue = CType(0,Integer)
            Me.columnObjectID.DefaultValue = CType(0,Long)
            Me.columnChequeNumber.DefaultValue = CType("",String)
            Me.columnChequeValue.DefaultValue = CType(0,Decimal)
            Me.columnCostCenterCode.DefaultValue = CType("",String)
            Me.columnProjectCode.DefaultValue = CType("",String)
            Me.columnNote.DefaultValue = CType("",String)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AccDocumentGoodsRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AccDocumentGoodsRow)
        End Function
        
        Public Sub RemoveAccDocumentGoodsRow(ByVal row As AccDocumentGoodsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    Partial Public Class AccDocumentGoodsRow
        Inherits Global.System.Data.DataRow
        
        Private tableAccDocumentGoods As AccDocumentGoodsDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAccDocumentGoods = CType(Me.Table,AccDocumentGoodsDataTable)
        End Sub
        
        Public ReadOnly Property ID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAccDocumentGoods.IDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'AccDocumentGoods' is DBNull.", e)
                End Try
            End Get
        End Property
        
        Public ReadOnly Property Number() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAccDocumentGoods.NumberColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Number' in table 'AccDocumentGoods' is DBNull.", e)
                End Try
            End Get
        End Property
        
        Public ReadOnly Property UserNumber() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAccDocumentGoods.UserNumberColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserNumber' in table 'AccDocumentGoods' is DBNull.", e)
                End Try
            End Get
        End Property
        
        Public ReadOnly Property DocDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAccDocumentGoods.DocDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocDate' in table 'AccDocumentGoods' is DBNull.", e)
                End Try
            End Get
        End Property
        
        Public ReadOnly Property Flags() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccDocumentGoods.FlagsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Flags' in table 'AccDocumentGoods' is DBNull.", e)
                End Try
            End Get
        End Property
        
        Public ReadOnly Property IsPermanent() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAccDocumentGoods.IsPermanentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsPermanent' in table 'AccDocumentGoods' is DBNull.", e)
                End Try
            End Get
        End Property
        
        Public ReadOnly Property ItemID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAccDocumentGoods.ItemIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemID' in table 'AccDocumentGoods' is DBNull.", e)
                End Try
            End Get
        End Property
        
        Public ReadOnly Property TotalID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAccDocumentGoods.TotalIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalID' in table 'AccDocumentGoods' is DBNull.", e)
                End Try
            End Get
        End Property
        
        Public ReadOnly Property ControlID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAccDocumentGoods.ControlIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ControlID' in table 'AccDocumentGoods' is DBNull.", e)
                End Try
            End Get
        End Property
        
        Public ReadOnly Property DetailID1() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAccDocumentGoods.DetailID1Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DetailID1' in table 'AccDocumentGoods' is DBNull.", e)
                End Try
            End Get
        End Property
        
        Public ReadOnly Property DetailID2() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAccDocumentGoods.DetailID2Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DetailID2' in table 'AccDocumentGoods' is DBNull.", e)
                End Try
            End Get
        End Property
        
        Public Property Credit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAccDocumentGoods.CreditColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Credit' in table 'AccDocumentGoods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccDocumentGoods.CreditColumn) = value
            End Set
        End Property
        
        Public ReadOnly Property Debit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAccDocumentGoods.DebitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Debit' in table 'AccDocumentGoods' is DBNull.", e)
                End Try
            End Get
        End Property
        
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccDocumentGoods.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'AccDocumentGoods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccDocumentGoods.DescriptionColumn) = value
            End Set
        End Property
        
        Public ReadOnly Property DocDatePer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccDocumentGoods.DocDatePerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocDatePer' in table 'AccDocumentGoods' is DBNull.", e)
                End Try
            End Get
        End Property
        
        Public Property TotalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccDocumentGoods.TotalCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalCode' in table 'AccDocumentGoods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccDocumentGoods.TotalCodeColumn) = value
            End Set
        End Property
        
        Public ReadOnly Property RelationID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccDocumentGoods.RelationIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RelationID' in table 'AccDocumentGoods' is DBNull.", e)
                End Try
            End Get
        End Property
        
        Public Property EndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAccDocumentGoods.EndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndDate' in table 'AccDocumentGoods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccDocumentGoods.EndDateColumn) = value
            End Set
        End Property
        
        Public Property EndDatePer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccDocumentGoods.EndDatePerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndDatePer' in table 'AccDocumentGoods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccDocumentGoods.EndDatePerColumn) = value
            End Set
        End Property
        
        Public Sub SetForeColorNull()
            Me(Me.tableAccDocumentGoods.ForeColorColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetBackColorNull()
            Me(Me.tableAccDocumentGoods.BackColorColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
