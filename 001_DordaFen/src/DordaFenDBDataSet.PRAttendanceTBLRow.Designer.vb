Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Public Class KOTStatusTBLRow
        Inherits Global.System.Data.DataRow
        
        Private tableKOTStatusTBL As KOTStatusTBLDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKOTStatusTBL = CType(Me.Table,KOTStatusTBLDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property KSTID() As Integer
            Get
                Return CType(Me(Me.tableKOTStatusTBL.KSTIDColumn),Integer)
            End Get
            Set
                Me(Me.tableKOTStatusTBL.KSTIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property KOTStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableKOTStatusTBL.KOTStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KOTStatus' in table 'KOTStatusTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKOTStatusTBL.KOTStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsKOTStatusNull() As Boolean
            Return Me.IsNull(Me.tableKOTStatusTBL.KOTStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetKOTStatusNull()
            Me(Me.tableKOTStatusTBL.KOTStatusColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class PRAttendanceTBLRow
        Inherits Global.System.Data.DataRow
        
        Private tablePRAttendanceTBL As PRAttendanceTBLDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePRAttendanceTBL = CType(Me.Table,PRAttendanceTBLDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AttID() As Integer
            Get
                Return CType(Me(Me.tablePRAttendanceTBL.AttIDColumn),Integer)
            End Get
            Set
                Me(Me.tablePRAttendanceTBL.AttIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AtDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePRAttendanceTBL.AtDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AtDate' in table 'PRAttendanceTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePRAttendanceTBL.AtDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AtEmployeeName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePRAttendanceTBL.AtEmployeeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AtEmployeeName' in table 'PRAttendanceTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePRAttendanceTBL.AtEmployeeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AtBranch() As String
            Get
                Try 
                    Return CType(Me(Me.tablePRAttendanceTBL.AtBranchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AtBranch' in table 'PRAttendanceTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePRAttendanceTBL.AtBranchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AtTittle() As String
            Get
                Try 
                    Return CType(Me(Me.tablePRAttendanceTBL.AtTittleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AtTittle' in table 'PRAttendanceTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePRAttendanceTBL.AtTittleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AtSibTittle() As String
            Get
                Try 
                    Return CType(Me(Me.tablePRAttendanceTBL.AtSibTittleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AtSibTittle' in table 'PRAttendanceTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePRAttendanceTBL.AtSibTittleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AtCheckIN() As Global.System.TimeSpan
            Get
                Try 
                    Return CType(Me(Me.tablePRAttendanceTBL.AtCheckINColumn),Global.System.TimeSpan)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AtCheckIN' in table 'PRAttendanceTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePRAttendanceTBL.AtCheckINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AtinSave() As String
            Get
                Try 
                    Return CType(Me(Me.tablePRAttendanceTBL.AtinSaveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AtinSave' in table 'PRAttendanceTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePRAttendanceTBL.AtinSaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AtCheckOut() As Global.System.TimeSpan
            Get
                Try 
                    Return CType(Me(Me.tablePRAttendanceTBL.AtCheckOutColumn),Global.System.TimeSpan)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AtCheckOut' in table 'PRAttendanceTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePRAttendanceTBL.AtCheckOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AtoutSave() As String
            Get
                Try 
                    Return CType(Me(Me.tablePRAttendanceTBL.AtoutSaveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AtoutSave' in table 'PRAttendanceTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePRAttendanceTBL.AtoutSaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsAtDateNull() As Boolean
            Return Me.IsNull(Me.tablePRAttendanceTBL.AtDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetAtDateNull()
            Me(Me.tablePRAttendanceTBL.AtDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsAtEmployeeNameNull() As Boolean
            Return Me.IsNull(Me.tablePRAttendanceTBL.AtEmployeeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetAtEmployeeNameNull()
            Me(Me.tablePRAttendanceTBL.AtEmployeeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsAtBranchNull() As Boolean
            Return Me.IsNull(Me.tablePRAttendanceTBL.AtBranchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetAtBranchNull()
            Me(Me.tablePRAttendanceTBL.AtBranchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsAtTittleNull() As Boolean
            Return Me.IsNull(Me.tablePRAttendanceTBL.AtTittleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetAtTittleNull()
            Me(Me.tablePRAttendanceTBL.AtTittleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsAtSibTittleNull() As Boolean
            Return Me.IsNull(Me.tablePRAttendanceTBL.AtSibTittleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetAtSibTittleNull()
            Me(Me.tablePRAttendanceTBL.AtSibTittleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsAtCheckINNull() As Boolean
            Return Me.IsNull(Me.tablePRAttendanceTBL.AtCheckINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetAtCheckINNull()
            Me(Me.tablePRAttendanceTBL.AtCheckINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsAtinSaveNull() As Boolean
            Return Me.IsNull(Me.tablePRAttendanceTBL.AtinSaveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetAtinSaveNull()
            Me(Me.tablePRAttendanceTBL.AtinSaveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsAtCheckOutNull() As Boolean
            Return Me.IsNull(Me.tablePRAttendanceTBL.AtCheckOutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetAtCheckOutNull()
            Me(Me.tablePRAttendanceTBL.AtCheckOutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsAtoutSaveNull() As Boolean
            Return Me.IsNull(Me.tablePRAttendanceTBL.AtoutSaveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetAtoutSaveNull()
            Me(Me.tablePRAttendanceTBL.AtoutSaveColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class PREmployeeTBLRow
        Inherits Global.System.Data.DataRow
        
        Private tablePREmployeeTBL As PREmployeeTBLDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePREmployeeTBL = CType(Me.Table,PREmployeeTBLDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property PRID() As Integer
            Get
                Return CType(Me(Me.tablePREmployeeTBL.PRIDColumn),Integer)
            End Get
            Set
                Me(Me.tablePREmployeeTBL.PRIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property PREmployeeName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePREmployeeTBL.PREmployeeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PREmployeeName' in table 'PREmployeeTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePREmployeeTBL.PREmployeeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property PRLogin() As String
            Get
                Try 
                    Return CType(Me(Me.tablePREmployeeTBL.PRLoginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRLogin' in table 'PREmployeeTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePREmployeeTBL.PRLoginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property PRWorkHours() As String
            Get
                Try 
                    Return CType(Me(Me.tablePREmployeeTBL.PRWorkHoursColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRWorkHours' in table 'PREmployeeTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePREmployeeTBL.PRWorkHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property PRBreakHrs() As String
            Get
                Try 
                    Return CType(Me(Me.tablePREmployeeTBL.PRBreakHrsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRBreakHrs' in table 'PREmployeeTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePREmployeeTBL.PRBreakHrsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsPREmployeeNameNull() As Boolean
            Return Me.IsNull(Me.tablePREmployeeTBL.PREmployeeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetPREmployeeNameNull()
            Me(Me.tablePREmployeeTBL.PREmployeeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsPRLoginNull() As Boolean
            Return Me.IsNull(Me.tablePREmployeeTBL.PRLoginColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetPRLoginNull()
            Me(Me.tablePREmployeeTBL.PRLoginColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsPRWorkHoursNull() As Boolean
            Return Me.IsNull(Me.tablePREmployeeTBL.PRWorkHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetPRWorkHoursNull()
            Me(Me.tablePREmployeeTBL.PRWorkHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsPRBreakHrsNull() As Boolean
            Return Me.IsNull(Me.tablePREmployeeTBL.PRBreakHrsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetPRBreakHrsNull()
            Me(Me.tablePREmployeeTBL.PRBreakHrsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class StockOrderRequestRow
        Inherits Global.System.Data.DataRow
        
        Private tableStockOrderRequest As StockOrderRequestDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStockOrderRequest = CType(Me.Table,StockOrderRequestDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ORID() As Integer
            Get
                Return CType(Me(Me.tableStockOrderRequest.ORIDColumn),Integer)
            End Get
            Set
                Me(Me.tableStockOrderRequest.ORIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ORDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableStockOrderRequest.ORDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORDate' in table 'StockOrderRequest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockOrderRequest.ORDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ORTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableStockOrderRequest.ORTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORTime' in table 'StockOrderRequest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockOrderRequest.ORTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ORUser() As String
            Get
                Try 
                    Return CType(Me(Me.tableStockOrderRequest.ORUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORUser' in table 'StockOrderRequest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockOrderRequest.ORUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property OREmployee() As String
            Get
                Try 
                    Return CType(Me(Me.tableStockOrderRequest.OREmployeeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OREmployee' in table 'StockOrderRequest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockOrderRequest.OREmployeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ORBranch() As String
            Get
                Try 
                    Return CType(Me(Me.tableStockOrderRequest.ORBranchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORBranch' in table 'StockOrderRequest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockOrderRequest.ORBranchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ORLocation() As String
            Get
                Try 
                    Return CType(Me(Me.tableStockOrderRequest.ORLocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORLocation' in table 'StockOrderRequest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockOrderRequest.ORLocationColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
