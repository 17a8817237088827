Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CounterUserLoginRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetConUsrBranchNull()
            Me(Me.tableCounterUserLogin.ConUsrBranchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsConUsrLedgerNull() As Boolean
            Return Me.IsNull(Me.tableCounterUserLogin.ConUsrLedgerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetConUsrLedgerNull()
            Me(Me.tableCounterUserLogin.ConUsrLedgerColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class LedgerAllMainRow
        Inherits Global.System.Data.DataRow
        
        Private tableLedgerAllMain As LedgerAllMainDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLedgerAllMain = CType(Me.Table,LedgerAllMainDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedAllID() As Integer
            Get
                Return CType(Me(Me.tableLedgerAllMain.LedAllIDColumn),Integer)
            End Get
            Set
                Me(Me.tableLedgerAllMain.LedAllIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedAllDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLedgerAllMain.LedAllDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedAllDate' in table 'LedgerAllMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerAllMain.LedAllDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedAllVoucherName() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerAllMain.LedAllVoucherNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedAllVoucherName' in table 'LedgerAllMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerAllMain.LedAllVoucherNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedAllUnder() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerAllMain.LedAllUnderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedAllUnder' in table 'LedgerAllMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerAllMain.LedAllUnderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedAllBranch() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerAllMain.LedAllBranchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedAllBranch' in table 'LedgerAllMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerAllMain.LedAllBranchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedAllVoucherNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLedgerAllMain.LedAllVoucherNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedAllVoucherNumber' in table 'LedgerAllMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerAllMain.LedAllVoucherNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedAllLedgerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerAllMain.LedAllLedgerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedAllLedgerName' in table 'LedgerAllMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerAllMain.LedAllLedgerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property Ledger2All() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerAllMain.Ledger2AllColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ledger2All' in table 'LedgerAllMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerAllMain.Ledger2AllColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedAllNarration() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerAllMain.LedAllNarrationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedAllNarration' in table 'LedgerAllMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerAllMain.LedAllNarrationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedAllDr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLedgerAllMain.LedAllDrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedAllDr' in table 'LedgerAllMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerAllMain.LedAllDrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedAllCr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLedgerAllMain.LedAllCrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedAllCr' in table 'LedgerAllMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerAllMain.LedAllCrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedAllBalance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLedgerAllMain.LedAllBalanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedAllBalance' in table 'LedgerAllMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerAllMain.LedAllBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedAllSettledAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLedgerAllMain.LedAllSettledAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedAllSettledAmt' in table 'LedgerAllMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerAllMain.LedAllSettledAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedAllBalanceAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLedgerAllMain.LedAllBalanceAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedAllBalanceAmt' in table 'LedgerAllMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerAllMain.LedAllBalanceAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedAllStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerAllMain.LedAllStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedAllStatus' in table 'LedgerAllMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerAllMain.LedAllStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedAllRefer() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerAllMain.LedAllReferColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedAllRefer' in table 'LedgerAllMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerAllMain.LedAllReferColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedAllEmployee() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerAllMain.LedAllEmployeeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedAllEmployee' in table 'LedgerAllMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerAllMain.LedAllEmployeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedAllOverdueDays() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLedgerAllMain.LedAllOverdueDaysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedAllOverdueDays' in table 'LedgerAllMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerAllMain.LedAllOverdueDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsLedAllDateNull() As Boolean
            Return Me.IsNull(Me.tableLedgerAllMain.LedAllDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetLedAllDateNull()
            Me(Me.tableLedgerAllMain.LedAllDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsLedAllVoucherNameNull() As Boolean
            Return Me.IsNull(Me.tableLedgerAllMain.LedAllVoucherNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetLedAllVoucherNameNull()
            Me(Me.tableLedgerAllMain.LedAllVoucherNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsLedAllUnderNull() As Boolean
            Return Me.IsNull(Me.tableLedgerAllMain.LedAllUnderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetLedAllUnderNull()
            Me(Me.tableLedgerAllMain.LedAllUnderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsLedAllBranchNull() As Boolean
            Return Me.IsNull(Me.tableLedgerAllMain.LedAllBranchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetLedAllBranchNull()
            Me(Me.tableLedgerAllMain.LedAllBranchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsLedAllVoucherNumberNull() As Boolean
            Return Me.IsNull(Me.tableLedgerAllMain.LedAllVoucherNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetLedAllVoucherNumberNull()
            Me(Me.tableLedgerAllMain.LedAllVoucherNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsLedAllLedgerNameNull() As Boolean
            Return Me.IsNull(Me.tableLedgerAllMain.LedAllLedgerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetLedAllLedgerNameNull()
            Me(Me.tableLedgerAllMain.LedAllLedgerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsLedger2AllNull() As Boolean
            Return Me.IsNull(Me.tableLedgerAllMain.Ledger2AllColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetLedger2AllNull()
            Me(Me.tableLedgerAllMain.Ledger2AllColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsLedAllNarrationNull() As Boolean
            Return Me.IsNull(Me.tableLedgerAllMain.LedAllNarrationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetLedAllNarrationNull()
            Me(Me.tableLedgerAllMain.LedAllNarrationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsLedAllDrNull() As Boolean
            Return Me.IsNull(Me.tableLedgerAllMain.LedAllDrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetLedAllDrNull()
            Me(Me.tableLedgerAllMain.LedAllDrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsLedAllCrNull() As Boolean
            Return Me.IsNull(Me.tableLedgerAllMain.LedAllCrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetLedAllCrNull()
            Me(Me.tableLedgerAllMain.LedAllCrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsLedAllBalanceNull() As Boolean
            Return Me.IsNull(Me.tableLedgerAllMain.LedAllBalanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetLedAllBalanceNull()
            Me(Me.tableLedgerAllMain.LedAllBalanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsLedAllSettledAmtNull() As Boolean
            Return Me.IsNull(Me.tableLedgerAllMain.LedAllSettledAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetLedAllSettledAmtNull()
            Me(Me.tableLedgerAllMain.LedAllSettledAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsLedAllBalanceAmtNull() As Boolean
            Return Me.IsNull(Me.tableLedgerAllMain.LedAllBalanceAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetLedAllBalanceAmtNull()
            Me(Me.tableLedgerAllMain.LedAllBalanceAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsLedAllStatusNull() As Boolean
            Return Me.IsNull(Me.tableLedgerAllMain.LedAllStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetLedAllStatusNull()
            Me(Me.tableLedgerAllMain.LedAllStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsLedAllReferNull() As Boolean
            Return Me.IsNull(Me.tableLedgerAllMain.LedAllReferColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetLedAllReferNull()
            Me(Me.tableLedgerAllMain.LedAllReferColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsLedAllEmployeeNull() As Boolean
            Return Me.IsNull(Me.tableLedgerAllMain.LedAllEmployeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetLedAllEmployeeNull()
            Me(Me.tableLedgerAllMain.LedAllEmployeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsLedAllOverdueDaysNull() As Boolean
            Return Me.IsNull(Me.tableLedgerAllMain.LedAllOverdueDaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetLedAllOverdueDaysNull()
            Me(Me.tableLedgerAllMain.LedAllOverdueDaysColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VCRefHeadRow
        Inherits Global.System.Data.DataRow
        
        Private tableVCRefHead As VCRefHeadDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVCRefHead = CType(Me.Table,VCRefHeadDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property VRID() As Integer
            Get
                Return CType(Me(Me.tableVCRefHead.VRIDColumn),Integer)
            End Get
            Set
                Me(Me.tableVCRefHead.VRIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property HRef1() As String
            Get
                Try 
                    Return CType(Me(Me.tableVCRefHead.HRef1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HRef1' in table 'VCRefHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVCRefHead.HRef1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
