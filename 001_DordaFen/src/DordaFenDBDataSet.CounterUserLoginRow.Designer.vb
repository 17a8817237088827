Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Public Class CounterClossingRow
        Inherits Global.System.Data.DataRow
        
        Private tableCounterClossing As CounterClossingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCounterClossing = CType(Me.Table,CounterClossingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ConID() As Integer
            Get
                Return CType(Me(Me.tableCounterClossing.ConIDColumn),Integer)
            End Get
            Set
                Me(Me.tableCounterClossing.ConIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ConVoucher() As String
            Get
                Try 
                    Return CType(Me(Me.tableCounterClossing.ConVoucherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConVoucher' in table 'CounterClossing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCounterClossing.ConVoucherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ConDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableCounterClossing.ConDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConDescription' in table 'CounterClossing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCounterClossing.ConDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ConDr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCounterClossing.ConDrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConDr' in table 'CounterClossing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCounterClossing.ConDrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ConCR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCounterClossing.ConCRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConCR' in table 'CounterClossing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCounterClossing.ConCRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsConVoucherNull() As Boolean
            Return Me.IsNull(Me.tableCounterClossing.ConVoucherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetConVoucherNull()
            Me(Me.tableCounterClossing.ConVoucherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsConDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableCounterClossing.ConDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetConDescriptionNull()
            Me(Me.tableCounterClossing.ConDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsConDrNull() As Boolean
            Return Me.IsNull(Me.tableCounterClossing.ConDrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetConDrNull()
            Me(Me.tableCounterClossing.ConDrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsConCRNull() As Boolean
            Return Me.IsNull(Me.tableCounterClossing.ConCRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetConCRNull()
            Me(Me.tableCounterClossing.ConCRColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class CounterTrSummaryRow
        Inherits Global.System.Data.DataRow
        
        Private tableCounterTrSummary As CounterTrSummaryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCounterTrSummary = CType(Me.Table,CounterTrSummaryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CTRID() As Integer
            Get
                Return CType(Me(Me.tableCounterTrSummary.CTRIDColumn),Integer)
            End Get
            Set
                Me(Me.tableCounterTrSummary.CTRIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ConTRVoucher() As String
            Get
                Try 
                    Return CType(Me(Me.tableCounterTrSummary.ConTRVoucherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConTRVoucher' in table 'CounterTrSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCounterTrSummary.ConTRVoucherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ConTRDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableCounterTrSummary.ConTRDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConTRDescription' in table 'CounterTrSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCounterTrSummary.ConTRDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ConTRTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCounterTrSummary.ConTRTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConTRTotal' in table 'CounterTrSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCounterTrSummary.ConTRTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ConTRCash() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCounterTrSummary.ConTRCashColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConTRCash' in table 'CounterTrSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCounterTrSummary.ConTRCashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ConTRBank() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCounterTrSummary.ConTRBankColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConTRBank' in table 'CounterTrSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCounterTrSummary.ConTRBankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ConTRCredit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCounterTrSummary.ConTRCreditColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConTRCredit' in table 'CounterTrSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCounterTrSummary.ConTRCreditColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ConTRProfit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCounterTrSummary.ConTRProfitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConTRProfit' in table 'CounterTrSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCounterTrSummary.ConTRProfitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsConTRVoucherNull() As Boolean
            Return Me.IsNull(Me.tableCounterTrSummary.ConTRVoucherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetConTRVoucherNull()
            Me(Me.tableCounterTrSummary.ConTRVoucherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsConTRDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableCounterTrSummary.ConTRDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetConTRDescriptionNull()
            Me(Me.tableCounterTrSummary.ConTRDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsConTRTotalNull() As Boolean
            Return Me.IsNull(Me.tableCounterTrSummary.ConTRTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetConTRTotalNull()
            Me(Me.tableCounterTrSummary.ConTRTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsConTRCashNull() As Boolean
            Return Me.IsNull(Me.tableCounterTrSummary.ConTRCashColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetConTRCashNull()
            Me(Me.tableCounterTrSummary.ConTRCashColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsConTRBankNull() As Boolean
            Return Me.IsNull(Me.tableCounterTrSummary.ConTRBankColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetConTRBankNull()
            Me(Me.tableCounterTrSummary.ConTRBankColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsConTRCreditNull() As Boolean
            Return Me.IsNull(Me.tableCounterTrSummary.ConTRCreditColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetConTRCreditNull()
            Me(Me.tableCounterTrSummary.ConTRCreditColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsConTRProfitNull() As Boolean
            Return Me.IsNull(Me.tableCounterTrSummary.ConTRProfitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetConTRProfitNull()
            Me(Me.tableCounterTrSummary.ConTRProfitColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CounterUserLoginRow
        Inherits Global.System.Data.DataRow
        
        Private tableCounterUserLogin As CounterUserLoginDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCounterUserLogin = CType(Me.Table,CounterUserLoginDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CTRusrID() As Integer
            Get
                Return CType(Me(Me.tableCounterUserLogin.CTRusrIDColumn),Integer)
            End Get
            Set
                Me(Me.tableCounterUserLogin.CTRusrIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ConUser() As String
            Get
                Try 
                    Return CType(Me(Me.tableCounterUserLogin.ConUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConUser' in table 'CounterUserLogin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCounterUserLogin.ConUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ConUsrDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCounterUserLogin.ConUsrDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConUsrDate' in table 'CounterUserLogin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCounterUserLogin.ConUsrDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ConSysDt() As String
            Get
                Try 
                    Return CType(Me(Me.tableCounterUserLogin.ConSysDtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConSysDt' in table 'CounterUserLogin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCounterUserLogin.ConSysDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ConUsrOpeningBalance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCounterUserLogin.ConUsrOpeningBalanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConUsrOpeningBalance' in table 'CounterUserLogin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCounterUserLogin.ConUsrOpeningBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ConUsrClossingBalance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCounterUserLogin.ConUsrClossingBalanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConUsrClossingBalance' in table 'CounterUserLogin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCounterUserLogin.ConUsrClossingBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ConUsrBalance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCounterUserLogin.ConUsrBalanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConUsrBalance' in table 'CounterUserLogin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCounterUserLogin.ConUsrBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ConUsrBranch() As String
            Get
                Try 
                    Return CType(Me(Me.tableCounterUserLogin.ConUsrBranchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConUsrBranch' in table 'CounterUserLogin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCounterUserLogin.ConUsrBranchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ConUsrLedger() As String
            Get
                Try 
                    Return CType(Me(Me.tableCounterUserLogin.ConUsrLedgerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConUsrLedger' in table 'CounterUserLogin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCounterUserLogin.ConUsrLedgerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsConUserNull() As Boolean
            Return Me.IsNull(Me.tableCounterUserLogin.ConUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetConUserNull()
            Me(Me.tableCounterUserLogin.ConUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsConUsrDateNull() As Boolean
            Return Me.IsNull(Me.tableCounterUserLogin.ConUsrDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetConUsrDateNull()
            Me(Me.tableCounterUserLogin.ConUsrDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsConSysDtNull() As Boolean
            Return Me.IsNull(Me.tableCounterUserLogin.ConSysDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetConSysDtNull()
            Me(Me.tableCounterUserLogin.ConSysDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsConUsrOpeningBalanceNull() As Boolean
            Return Me.IsNull(Me.tableCounterUserLogin.ConUsrOpeningBalanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetConUsrOpeningBalanceNull()
            Me(Me.tableCounterUserLogin.ConUsrOpeningBalanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsConUsrClossingBalanceNull() As Boolean
            Return Me.IsNull(Me.tableCounterUserLogin.ConUsrClossingBalanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetConUsrClossingBalanceNull()
            Me(Me.tableCounterUserLogin.ConUsrClossingBalanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsConUsrBalanceNull() As Boolean
            Return Me.IsNull(Me.tableCounterUserLogin.ConUsrBalanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetConUsrBalanceNull()
            Me(Me.tableCounterUserLogin.ConUsrBalanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsConUsrBranchNull() As Boolean
            Return Me.IsNull(Me.tableCounterUserLogin.ConUsrBranchColumn)
        End Function
        
    End Class
    
End Class
