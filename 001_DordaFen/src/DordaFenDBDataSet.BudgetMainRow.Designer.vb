Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BranchHeadTblRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsCustomsDutyPercentageNull() As Boolean
            Return Me.IsNull(Me.tableBranchHeadTbl.CustomsDutyPercentageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetCustomsDutyPercentageNull()
            Me(Me.tableBranchHeadTbl.CustomsDutyPercentageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class BudgetAssignRow
        Inherits Global.System.Data.DataRow
        
        Private tableBudgetAssign As BudgetAssignDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBudgetAssign = CType(Me.Table,BudgetAssignDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BDAID() As Integer
            Get
                Return CType(Me(Me.tableBudgetAssign.BDAIDColumn),Integer)
            End Get
            Set
                Me(Me.tableBudgetAssign.BDAIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BudgetAssignName() As String
            Get
                Try 
                    Return CType(Me(Me.tableBudgetAssign.BudgetAssignNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BudgetAssignName' in table 'BudgetAssign' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBudgetAssign.BudgetAssignNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BudgetAssiLedger() As String
            Get
                Try 
                    Return CType(Me(Me.tableBudgetAssign.BudgetAssiLedgerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BudgetAssiLedger' in table 'BudgetAssign' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBudgetAssign.BudgetAssiLedgerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BudgetAssiAssignedAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBudgetAssign.BudgetAssiAssignedAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BudgetAssiAssignedAmt' in table 'BudgetAssign' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableBudgetAssign.BudgetAssiAssignedAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BudgetAssiConsumendAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBudgetAssign.BudgetAssiConsumendAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BudgetAssiConsumendAmt' in table 'BudgetAssign' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableBudgetAssign.BudgetAssiConsumendAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BudgetAssiBalanceAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBudgetAssign.BudgetAssiBalanceAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BudgetAssiBalanceAmt' in table 'BudgetAssign' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableBudgetAssign.BudgetAssiBalanceAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BudAssignBranch() As String
            Get
                Try 
                    Return CType(Me(Me.tableBudgetAssign.BudAssignBranchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BudAssignBranch' in table 'BudgetAssign' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBudgetAssign.BudAssignBranchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsBudgetAssignNameNull() As Boolean
            Return Me.IsNull(Me.tableBudgetAssign.BudgetAssignNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetBudgetAssignNameNull()
            Me(Me.tableBudgetAssign.BudgetAssignNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsBudgetAssiLedgerNull() As Boolean
            Return Me.IsNull(Me.tableBudgetAssign.BudgetAssiLedgerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetBudgetAssiLedgerNull()
            Me(Me.tableBudgetAssign.BudgetAssiLedgerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsBudgetAssiAssignedAmtNull() As Boolean
            Return Me.IsNull(Me.tableBudgetAssign.BudgetAssiAssignedAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetBudgetAssiAssignedAmtNull()
            Me(Me.tableBudgetAssign.BudgetAssiAssignedAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsBudgetAssiConsumendAmtNull() As Boolean
            Return Me.IsNull(Me.tableBudgetAssign.BudgetAssiConsumendAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetBudgetAssiConsumendAmtNull()
            Me(Me.tableBudgetAssign.BudgetAssiConsumendAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsBudgetAssiBalanceAmtNull() As Boolean
            Return Me.IsNull(Me.tableBudgetAssign.BudgetAssiBalanceAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetBudgetAssiBalanceAmtNull()
            Me(Me.tableBudgetAssign.BudgetAssiBalanceAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsBudAssignBranchNull() As Boolean
            Return Me.IsNull(Me.tableBudgetAssign.BudAssignBranchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetBudAssignBranchNull()
            Me(Me.tableBudgetAssign.BudAssignBranchColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class BudgetMainRow
        Inherits Global.System.Data.DataRow
        
        Private tableBudgetMain As BudgetMainDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBudgetMain = CType(Me.Table,BudgetMainDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BDID() As Integer
            Get
                Return CType(Me(Me.tableBudgetMain.BDIDColumn),Integer)
            End Get
            Set
                Me(Me.tableBudgetMain.BDIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BudgetName() As String
            Get
                Try 
                    Return CType(Me(Me.tableBudgetMain.BudgetNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BudgetName' in table 'BudgetMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBudgetMain.BudgetNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BudgetDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableBudgetMain.BudgetDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BudgetDescription' in table 'BudgetMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBudgetMain.BudgetDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BudgetStartDT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBudgetMain.BudgetStartDTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BudgetStartDT' in table 'BudgetMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBudgetMain.BudgetStartDTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BudgetEndDT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBudgetMain.BudgetEndDTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BudgetEndDT' in table 'BudgetMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBudgetMain.BudgetEndDTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BudgetAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBudgetMain.BudgetAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BudgetAmt' in table 'BudgetMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBudgetMain.BudgetAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BudgetConsumedAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBudgetMain.BudgetConsumedAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BudgetConsumedAmt' in table 'BudgetMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBudgetMain.BudgetConsumedAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BudgetBalAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBudgetMain.BudgetBalAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BudgetBalAmt' in table 'BudgetMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBudgetMain.BudgetBalAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BudMainBranch() As String
            Get
                Try 
                    Return CType(Me(Me.tableBudgetMain.BudMainBranchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BudMainBranch' in table 'BudgetMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBudgetMain.BudMainBranchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsBudgetNameNull() As Boolean
            Return Me.IsNull(Me.tableBudgetMain.BudgetNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetBudgetNameNull()
            Me(Me.tableBudgetMain.BudgetNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsBudgetDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableBudgetMain.BudgetDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetBudgetDescriptionNull()
            Me(Me.tableBudgetMain.BudgetDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsBudgetStartDTNull() As Boolean
            Return Me.IsNull(Me.tableBudgetMain.BudgetStartDTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetBudgetStartDTNull()
            Me(Me.tableBudgetMain.BudgetStartDTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsBudgetEndDTNull() As Boolean
            Return Me.IsNull(Me.tableBudgetMain.BudgetEndDTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetBudgetEndDTNull()
            Me(Me.tableBudgetMain.BudgetEndDTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsBudgetAmtNull() As Boolean
            Return Me.IsNull(Me.tableBudgetMain.BudgetAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetBudgetAmtNull()
            Me(Me.tableBudgetMain.BudgetAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsBudgetConsumedAmtNull() As Boolean
            Return Me.IsNull(Me.tableBudgetMain.BudgetConsumedAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetBudgetConsumedAmtNull()
            Me(Me.tableBudgetMain.BudgetConsumedAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsBudgetBalAmtNull() As Boolean
            Return Me.IsNull(Me.tableBudgetMain.BudgetBalAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetBudgetBalAmtNull()
            Me(Me.tableBudgetMain.BudgetBalAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsBudMainBranchNull() As Boolean
            Return Me.IsNull(Me.tableBudgetMain.BudMainBranchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetBudMainBranchNull()
            Me(Me.tableBudgetMain.BudMainBranchColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BVSettleRow
        Inherits Global.System.Data.DataRow
        
        Private tableBVSettle As BVSettleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBVSettle = CType(Me.Table,BVSettleDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BWID() As Integer
            Get
                Return CType(Me(Me.tableBVSettle.BWIDColumn),Integer)
            End Get
            Set
                Me(Me.tableBVSettle.BWIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MasterVoucher() As String
            Get
                Try 
                    Return CType(Me(Me.tableBVSettle.MasterVoucherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterVoucher' in table 'BVSettle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBVSettle.MasterVoucherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MasterVCNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableBVSettle.MasterVCNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterVCNo' in table 'BVSettle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBVSettle.MasterVCNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SettledVCType() As String
            Get
                Try 
                    Return CType(Me(Me.tableBVSettle.SettledVCTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SettledVCType' in table 'BVSettle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBVSettle.SettledVCTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SettledVCNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableBVSettle.SettledVCNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SettledVCNo' in table 'BVSettle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBVSettle.SettledVCNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SettleAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBVSettle.SettleAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SettleAmount' in table 'BVSettle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBVSettle.SettleAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property Branch() As String
            Get
                Try 
                    Return CType(Me(Me.tableBVSettle.BranchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Branch' in table 'BVSettle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBVSettle.BranchColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
