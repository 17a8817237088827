Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProjectItemHeadRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetProjectAssignedPersonsNull()
            Me(Me.tableProjectItemHead.ProjectAssignedPersonsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsProjectEstimatedAmtNull() As Boolean
            Return Me.IsNull(Me.tableProjectItemHead.ProjectEstimatedAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetProjectEstimatedAmtNull()
            Me(Me.tableProjectItemHead.ProjectEstimatedAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsProjectNotesNull() As Boolean
            Return Me.IsNull(Me.tableProjectItemHead.ProjectNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetProjectNotesNull()
            Me(Me.tableProjectItemHead.ProjectNotesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TaxSummaryTBLRow
        Inherits Global.System.Data.DataRow
        
        Private tableTaxSummaryTBL As TaxSummaryTBLDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTaxSummaryTBL = CType(Me.Table,TaxSummaryTBLDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TSID() As Integer
            Get
                Return CType(Me(Me.tableTaxSummaryTBL.TSIDColumn),Integer)
            End Get
            Set
                Me(Me.tableTaxSummaryTBL.TSIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TSBranch() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaxSummaryTBL.TSBranchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TSBranch' in table 'TaxSummaryTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxSummaryTBL.TSBranchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TSVoucherName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaxSummaryTBL.TSVoucherNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TSVoucherName' in table 'TaxSummaryTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxSummaryTBL.TSVoucherNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TSVoucherType() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaxSummaryTBL.TSVoucherTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TSVoucherType' in table 'TaxSummaryTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxSummaryTBL.TSVoucherTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TSVoucherNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTaxSummaryTBL.TSVoucherNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TSVoucherNo' in table 'TaxSummaryTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxSummaryTBL.TSVoucherNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TSParty() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaxSummaryTBL.TSPartyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TSParty' in table 'TaxSummaryTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxSummaryTBL.TSPartyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TSTaxNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaxSummaryTBL.TSTaxNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TSTaxNo' in table 'TaxSummaryTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxSummaryTBL.TSTaxNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TSState() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaxSummaryTBL.TSStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TSState' in table 'TaxSummaryTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxSummaryTBL.TSStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TSReference() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaxSummaryTBL.TSReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TSReference' in table 'TaxSummaryTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxSummaryTBL.TSReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TSTaxClass() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaxSummaryTBL.TSTaxClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TSTaxClass' in table 'TaxSummaryTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxSummaryTBL.TSTaxClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TSGrossAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTaxSummaryTBL.TSGrossAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TSGrossAmt' in table 'TaxSummaryTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxSummaryTBL.TSGrossAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TSDiscount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTaxSummaryTBL.TSDiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TSDiscount' in table 'TaxSummaryTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxSummaryTBL.TSDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TSTaxable() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTaxSummaryTBL.TSTaxableColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TSTaxable' in table 'TaxSummaryTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxSummaryTBL.TSTaxableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TSVatPer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTaxSummaryTBL.TSVatPerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TSVatPer' in table 'TaxSummaryTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxSummaryTBL.TSVatPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TSVatAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTaxSummaryTBL.TSVatAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TSVatAmt' in table 'TaxSummaryTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxSummaryTBL.TSVatAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TSSGSTPer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTaxSummaryTBL.TSSGSTPerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TSSGSTPer' in table 'TaxSummaryTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxSummaryTBL.TSSGSTPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TSSGSTAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTaxSummaryTBL.TSSGSTAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TSSGSTAmt' in table 'TaxSummaryTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxSummaryTBL.TSSGSTAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TSCGSTPer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTaxSummaryTBL.TSCGSTPerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TSCGSTPer' in table 'TaxSummaryTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxSummaryTBL.TSCGSTPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TSCGSTAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTaxSummaryTBL.TSCGSTAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TSCGSTAmt' in table 'TaxSummaryTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxSummaryTBL.TSCGSTAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TSIGSTPer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTaxSummaryTBL.TSIGSTPerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TSIGSTPer' in table 'TaxSummaryTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxSummaryTBL.TSIGSTPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TSIGSTAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTaxSummaryTBL.TSIGSTAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TSIGSTAmt' in table 'TaxSummaryTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxSummaryTBL.TSIGSTAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TSCEssPer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTaxSummaryTBL.TSCEssPerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TSCEssPer' in table 'TaxSummaryTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxSummaryTBL.TSCEssPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TSCessAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTaxSummaryTBL.TSCessAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TSCessAmt' in table 'TaxSummaryTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxSummaryTBL.TSCessAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TSProfitMargin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTaxSummaryTBL.TSProfitMarginColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TSProfitMargin' in table 'TaxSummaryTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxSummaryTBL.TSProfitMarginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TSProfitMarginVAT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTaxSummaryTBL.TSProfitMarginVATColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TSProfitMarginVAT' in table 'TaxSummaryTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxSummaryTBL.TSProfitMarginVATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TSTAXTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTaxSummaryTBL.TSTAXTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TSTAXTotal' in table 'TaxSummaryTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxSummaryTBL.TSTAXTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TSTransactionType() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaxSummaryTBL.TSTransactionTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TSTransactionType' in table 'TaxSummaryTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxSummaryTBL.TSTransactionTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TSBusinessType() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaxSummaryTBL.TSBusinessTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TSBusinessType' in table 'TaxSummaryTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxSummaryTBL.TSBusinessTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TSDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTaxSummaryTBL.TSDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TSDate' in table 'TaxSummaryTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxSummaryTBL.TSDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TSTaxRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTaxSummaryTBL.TSTaxRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TSTaxRate' in table 'TaxSummaryTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxSummaryTBL.TSTaxRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TSQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTaxSummaryTBL.TSQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TSQty' in table 'TaxSummaryTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxSummaryTBL.TSQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TSUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaxSummaryTBL.TSUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TSUnit' in table 'TaxSummaryTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxSummaryTBL.TSUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsTSBranchNull() As Boolean
            Return Me.IsNull(Me.tableTaxSummaryTBL.TSBranchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetTSBranchNull()
            Me(Me.tableTaxSummaryTBL.TSBranchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsTSVoucherNameNull() As Boolean
            Return Me.IsNull(Me.tableTaxSummaryTBL.TSVoucherNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetTSVoucherNameNull()
            Me(Me.tableTaxSummaryTBL.TSVoucherNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsTSVoucherTypeNull() As Boolean
            Return Me.IsNull(Me.tableTaxSummaryTBL.TSVoucherTypeColumn)
        End Function
        
    End Class
    
End Class
