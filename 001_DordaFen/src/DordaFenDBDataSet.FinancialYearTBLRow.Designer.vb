Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OrderTBLRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property OrderItemName() As String
            Get
                Return CType(Me(Me.tableOrderTBL.OrderItemNameColumn),String)
            End Get
            Set
                Me(Me.tableOrderTBL.OrderItemNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property OrderNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderTBL.OrderNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrderNotes' in table 'OrderTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderTBL.OrderNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property OrderQty() As Integer
            Get
                Return CType(Me(Me.tableOrderTBL.OrderQtyColumn),Integer)
            End Get
            Set
                Me(Me.tableOrderTBL.OrderQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property OrderKOTPrint() As Boolean
            Get
                Return CType(Me(Me.tableOrderTBL.OrderKOTPrintColumn),Boolean)
            End Get
            Set
                Me(Me.tableOrderTBL.OrderKOTPrintColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsOrderDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableOrderTBL.OrderDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetOrderDescriptionNull()
            Me(Me.tableOrderTBL.OrderDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsOrderBilledDateandtimeNull() As Boolean
            Return Me.IsNull(Me.tableOrderTBL.OrderBilledDateandtimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetOrderBilledDateandtimeNull()
            Me(Me.tableOrderTBL.OrderBilledDateandtimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsOrderNotesNull() As Boolean
            Return Me.IsNull(Me.tableOrderTBL.OrderNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetOrderNotesNull()
            Me(Me.tableOrderTBL.OrderNotesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class YearEndBalanceTBLRow
        Inherits Global.System.Data.DataRow
        
        Private tableYearEndBalanceTBL As YearEndBalanceTBLDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableYearEndBalanceTBL = CType(Me.Table,YearEndBalanceTBLDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property YEBID() As Integer
            Get
                Return CType(Me(Me.tableYearEndBalanceTBL.YEBIDColumn),Integer)
            End Get
            Set
                Me(Me.tableYearEndBalanceTBL.YEBIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property FYID() As Integer
            Get
                Return CType(Me(Me.tableYearEndBalanceTBL.FYIDColumn),Integer)
            End Get
            Set
                Me(Me.tableYearEndBalanceTBL.FYIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property Branch() As String
            Get
                Return CType(Me(Me.tableYearEndBalanceTBL.BranchColumn),String)
            End Get
            Set
                Me(Me.tableYearEndBalanceTBL.BranchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property Ledger() As String
            Get
                Return CType(Me(Me.tableYearEndBalanceTBL.LedgerColumn),String)
            End Get
            Set
                Me(Me.tableYearEndBalanceTBL.LedgerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BalanceType() As String
            Get
                Return CType(Me(Me.tableYearEndBalanceTBL.BalanceTypeColumn),String)
            End Get
            Set
                Me(Me.tableYearEndBalanceTBL.BalanceTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ClosingBalance() As Decimal
            Get
                Return CType(Me(Me.tableYearEndBalanceTBL.ClosingBalanceColumn),Decimal)
            End Get
            Set
                Me(Me.tableYearEndBalanceTBL.ClosingBalanceColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class FinancialYearTBLRow
        Inherits Global.System.Data.DataRow
        
        Private tableFinancialYearTBL As FinancialYearTBLDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFinancialYearTBL = CType(Me.Table,FinancialYearTBLDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property FYID() As Integer
            Get
                Return CType(Me(Me.tableFinancialYearTBL.FYIDColumn),Integer)
            End Get
            Set
                Me(Me.tableFinancialYearTBL.FYIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property Branch() As String
            Get
                Return CType(Me(Me.tableFinancialYearTBL.BranchColumn),String)
            End Get
            Set
                Me(Me.tableFinancialYearTBL.BranchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property StartDate() As Date
            Get
                Return CType(Me(Me.tableFinancialYearTBL.StartDateColumn),Date)
            End Get
            Set
                Me(Me.tableFinancialYearTBL.StartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property EndDate() As Date
            Get
                Return CType(Me(Me.tableFinancialYearTBL.EndDateColumn),Date)
            End Get
            Set
                Me(Me.tableFinancialYearTBL.EndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property IsClosed() As String
            Get
                Try 
                    Return CType(Me(Me.tableFinancialYearTBL.IsClosedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsClosed' in table 'FinancialYearTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFinancialYearTBL.IsClosedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ClosedOn() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFinancialYearTBL.ClosedOnColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClosedOn' in table 'FinancialYearTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFinancialYearTBL.ClosedOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ClosedBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableFinancialYearTBL.ClosedByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClosedBy' in table 'FinancialYearTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFinancialYearTBL.ClosedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ClosedNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableFinancialYearTBL.ClosedNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClosedNote' in table 'FinancialYearTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFinancialYearTBL.ClosedNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property NextFyYearStartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFinancialYearTBL.NextFyYearStartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NextFyYearStartDate' in table 'FinancialYearTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFinancialYearTBL.NextFyYearStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property NextFyYearEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFinancialYearTBL.NextFyYearEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NextFyYearEndDate' in table 'FinancialYearTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFinancialYearTBL.NextFyYearEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property PreviousFyYearStartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFinancialYearTBL.PreviousFyYearStartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreviousFyYearStartDate' in table 'FinancialYearTBL' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableFinancialYearTBL.PreviousFyYearStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property PreviousFyYearEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFinancialYearTBL.PreviousFyYearEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreviousFyYearEndDate' in table 'FinancialYearTBL' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableFinancialYearTBL.PreviousFyYearEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsIsClosedNull() As Boolean
            Return Me.IsNull(Me.tableFinancialYearTBL.IsClosedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetIsClosedNull()
            Me(Me.tableFinancialYearTBL.IsClosedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsClosedOnNull() As Boolean
            Return Me.IsNull(Me.tableFinancialYearTBL.ClosedOnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetClosedOnNull()
            Me(Me.tableFinancialYearTBL.ClosedOnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsClosedByNull() As Boolean
            Return Me.IsNull(Me.tableFinancialYearTBL.ClosedByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetClosedByNull()
            Me(Me.tableFinancialYearTBL.ClosedByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsClosedNoteNull() As Boolean
            Return Me.IsNull(Me.tableFinancialYearTBL.ClosedNoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetClosedNoteNull()
            Me(Me.tableFinancialYearTBL.ClosedNoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsNextFyYearStartDateNull() As Boolean
            Return Me.IsNull(Me.tableFinancialYearTBL.NextFyYearStartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetNextFyYearStartDateNull()
            Me(Me.tableFinancialYearTBL.NextFyYearStartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsNextFyYearEndDateNull() As Boolean
            Return Me.IsNull(Me.tableFinancialYearTBL.NextFyYearEndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetNextFyYearEndDateNull()
            Me(Me.tableFinancialYearTBL.NextFyYearEndDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsPreviousFyYearStartDateNull() As Boolean
            Return Me.IsNull(Me.tableFinancialYearTBL.PreviousFyYearStartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetPreviousFyYearStartDateNull()
            Me(Me.tableFinancialYearTBL.PreviousFyYearStartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsPreviousFyYearEndDateNull() As Boolean
            Return Me.IsNull(Me.tableFinancialYearTBL.PreviousFyYearEndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetPreviousFyYearEndDateNull()
            Me(Me.tableFinancialYearTBL.PreviousFyYearEndDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class FTP_TblRow
        Inherits Global.System.Data.DataRow
        
        Private tableFTP_Tbl As FTP_TblDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFTP_Tbl = CType(Me.Table,FTP_TblDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property FTPID() As Integer
            Get
                Return CType(Me(Me.tableFTP_Tbl.FTPIDColumn),Integer)
            End Get
            Set
                Me(Me.tableFTP_Tbl.FTPIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property FTPHost() As String
            Get
                Return CType(Me(Me.tableFTP_Tbl.FTPHostColumn),String)
            End Get
            Set
                Me(Me.tableFTP_Tbl.FTPHostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property FTPPort() As Integer
            Get
                Return CType(Me(Me.tableFTP_Tbl.FTPPortColumn),Integer)
            End Get
            Set
                Me(Me.tableFTP_Tbl.FTPPortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property FTPUsername() As String
            Get
                Return CType(Me(Me.tableFTP_Tbl.FTPUsernameColumn),String)
            End Get
            Set
                Me(Me.tableFTP_Tbl.FTPUsernameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property FTPPassword() As String
            Get
                Return CType(Me(Me.tableFTP_Tbl.FTPPasswordColumn),String)
            End Get
            Set
                Me(Me.tableFTP_Tbl.FTPPasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BaseFolder() As String
            Get
                Return CType(Me(Me.tableFTP_Tbl.BaseFolderColumn),String)
            End Get
            Set
                Me(Me.tableFTP_Tbl.BaseFolderColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class WIPStagesRow
        Inherits Global.System.Data.DataRow
        
        Private tableWIPStages As WIPStagesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWIPStages = CType(Me.Table,WIPStagesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WIPID() As Integer
            Get
                Return CType(Me(Me.tableWIPStages.WIPIDColumn),Integer)
            End Get
            Set
                Me(Me.tableWIPStages.WIPIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WIPStage() As String
            Get
                Return CType(Me(Me.tableWIPStages.WIPStageColumn),String)
            End Get
            Set
                Me(Me.tableWIPStages.WIPStageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SortOrder() As Integer
            Get
                Return CType(Me(Me.tableWIPStages.SortOrderColumn),Integer)
            End Get
            Set
                Me(Me.tableWIPStages.SortOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WIPCategory() As String
            Get
                Try 
                    Return CType(Me(Me.tableWIPStages.WIPCategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WIPCategory' in table 'WIPStages' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWIPStages.WIPCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsWIPCategoryNull() As Boolean
            Return Me.IsNull(Me.tableWIPStages.WIPCategoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetWIPCategoryNull()
            Me(Me.tableWIPStages.WIPCategoryColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PandLVerticalTBLRow
        Inherits Global.System.Data.DataRow
        
        Private tablePandLVerticalTBL As PandLVerticalTBLDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePandLVerticalTBL = CType(Me.Table,PandLVerticalTBLDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property PnlTBId() As Integer
            Get
                Return CType(Me(Me.tablePandLVerticalTBL.PnlTBIdColumn),Integer)
            End Get
            Set
                Me(Me.tablePandLVerticalTBL.PnlTBIdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
