Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProjectHeadRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProjectStartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableProjectHead.ProjectStartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectStartDate' in table 'ProjectHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectHead.ProjectStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProjectEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableProjectHead.ProjectEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectEndDate' in table 'ProjectHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectHead.ProjectEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProjectActulDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableProjectHead.ProjectActulDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectActulDate' in table 'ProjectHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectHead.ProjectActulDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProjectStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectHead.ProjectStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectStatus' in table 'ProjectHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectHead.ProjectStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProjectEstimatedAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectHead.ProjectEstimatedAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectEstimatedAmount' in table 'ProjectHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectHead.ProjectEstimatedAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProjectActualAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectHead.ProjectActualAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectActualAmount' in table 'ProjectHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectHead.ProjectActualAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProjectCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectHead.ProjectCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectCost' in table 'ProjectHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectHead.ProjectCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProjectTaxClass() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectHead.ProjectTaxClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectTaxClass' in table 'ProjectHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectHead.ProjectTaxClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProjectTaxPer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectHead.ProjectTaxPerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectTaxPer' in table 'ProjectHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectHead.ProjectTaxPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProjectCollectedAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectHead.ProjectCollectedAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectCollectedAmount' in table 'ProjectHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectHead.ProjectCollectedAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProjectBalanceAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectHead.ProjectBalanceAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectBalanceAmount' in table 'ProjectHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectHead.ProjectBalanceAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProjectSupervaisor() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectHead.ProjectSupervaisorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectSupervaisor' in table 'ProjectHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectHead.ProjectSupervaisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProjectReference() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectHead.ProjectReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectReference' in table 'ProjectHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectHead.ProjectReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProjectDetails() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectHead.ProjectDetailsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectDetails' in table 'ProjectHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectHead.ProjectDetailsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProjectFinishedInv() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectHead.ProjectFinishedInvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectFinishedInv' in table 'ProjectHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectHead.ProjectFinishedInvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProjectInvDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableProjectHead.ProjectInvDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectInvDate' in table 'ProjectHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectHead.ProjectInvDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProjectProfit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectHead.ProjectProfitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectProfit' in table 'ProjectHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectHead.ProjectProfitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property FinishedPer() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectHead.FinishedPerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinishedPer' in table 'ProjectHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectHead.FinishedPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProjBranch() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectHead.ProjBranchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjBranch' in table 'ProjectHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectHead.ProjBranchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProjVcNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProjectHead.ProjVcNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjVcNo' in table 'ProjectHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectHead.ProjVcNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProjectAssignedPersons() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectHead.ProjectAssignedPersonsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectAssignedPersons' in table 'ProjectHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectHead.ProjectAssignedPersonsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProjectCashINVAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectHead.ProjectCashINVAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectCashINVAmt' in table 'ProjectHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectHead.ProjectCashINVAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProjectBankINVAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectHead.ProjectBankINVAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectBankINVAmt' in table 'ProjectHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectHead.ProjectBankINVAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProjectReceiptAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectHead.ProjectReceiptAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectReceiptAmt' in table 'ProjectHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectHead.ProjectReceiptAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProjectCustom1() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectHead.ProjectCustom1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectCustom1' in table 'ProjectHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectHead.ProjectCustom1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProjectCustom2() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectHead.ProjectCustom2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectCustom2' in table 'ProjectHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectHead.ProjectCustom2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProjectCustom3() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectHead.ProjectCustom3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectCustom3' in table 'ProjectHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectHead.ProjectCustom3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProjectCustom4() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectHead.ProjectCustom4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectCustom4' in table 'ProjectHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectHead.ProjectCustom4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProjectCustom5() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectHead.ProjectCustom5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectCustom5' in table 'ProjectHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectHead.ProjectCustom5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProjectRefNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectHead.ProjectRefNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectRefNo' in table 'ProjectHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectHead.ProjectRefNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property DateModified() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectHead.DateModifiedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateModified' in table 'ProjectHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectHead.DateModifiedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProjectWIPCategory() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectHead.ProjectWIPCategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectWIPCategory' in table 'ProjectHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectHead.ProjectWIPCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsProjectDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableProjectHead.ProjectDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetProjectDescriptionNull()
            Me(Me.tableProjectHead.ProjectDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsProjectCustomerNull() As Boolean
            Return Me.IsNull(Me.tableProjectHead.ProjectCustomerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetProjectCustomerNull()
            Me(Me.tableProjectHead.ProjectCustomerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsProjectCustomerAddressNull() As Boolean
            Return Me.IsNull(Me.tableProjectHead.ProjectCustomerAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetProjectCustomerAddressNull()
            Me(Me.tableProjectHead.ProjectCustomerAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsProjectCustomerMobileNull() As Boolean
            Return Me.IsNull(Me.tableProjectHead.ProjectCustomerMobileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetProjectCustomerMobileNull()
            Me(Me.tableProjectHead.ProjectCustomerMobileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsProjectLocationNull() As Boolean
            Return Me.IsNull(Me.tableProjectHead.ProjectLocationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetProjectLocationNull()
            Me(Me.tableProjectHead.ProjectLocationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsProjectStartDateNull() As Boolean
            Return Me.IsNull(Me.tableProjectHead.ProjectStartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetProjectStartDateNull()
            Me(Me.tableProjectHead.ProjectStartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsProjectEndDateNull() As Boolean
            Return Me.IsNull(Me.tableProjectHead.ProjectEndDateColumn)
        End Function
        
    End Class
    
End Class
