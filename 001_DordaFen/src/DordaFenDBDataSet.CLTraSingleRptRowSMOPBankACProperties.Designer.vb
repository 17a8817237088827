Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CLTraSingleRptRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SMOPBankAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.SMOPBankACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMOPBankAC' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.SMOPBankACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SMOPBankAmt() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.SMOPBankAmtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMOPBankAmt' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.SMOPBankAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SMOPCreditAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.SMOPCreditACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMOPCreditAC' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.SMOPCreditACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SMOPCreditAmt() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.SMOPCreditAmtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMOPCreditAmt' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.SMOPCreditAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SExtraAccount() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.SExtraAccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SExtraAccount' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.SExtraAccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SExtraACDetails() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.SExtraACDetailsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SExtraACDetails' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.SExtraACDetailsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SExtraAccAmt() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.SExtraAccAmtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SExtraAccAmt' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.SExtraAccAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SNetMinExtraAcc() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.SNetMinExtraAccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SNetMinExtraAcc' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.SNetMinExtraAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SNarration() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.SNarrationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SNarration' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.SNarrationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SImportingStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.SImportingStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SImportingStatus' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.SImportingStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SSGST() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.SSGSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSGST' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.SSGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SCGST() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.SCGSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SCGST' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.SCGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SIGST() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.SIGSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIGST' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.SIGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SCess() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.SCessColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SCess' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.SCessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SPartyState() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.SPartyStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPartyState' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.SPartyStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SStateCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.SStateCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SStateCode' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.SStateCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property STransactionType() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.STransactionTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STransactionType' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.STransactionTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SBusinessType() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.SBusinessTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SBusinessType' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.SBusinessTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SPrifit() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.SPrifitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPrifit' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.SPrifitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iSProfitPer() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.iSProfitPerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iSProfitPer' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.iSProfitPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iSFreeQty() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.iSFreeQtyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iSFreeQty' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.iSFreeQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iSFreeAmt() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.iSFreeAmtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iSFreeAmt' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.iSFreeAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSDateNull() As Boolean
            Return Me.IsNull(Me.tableCLTraSingleRpt.SDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSDateNull()
            Me(Me.tableCLTraSingleRpt.SDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSVoucherNull() As Boolean
            Return Me.IsNull(Me.tableCLTraSingleRpt.SVoucherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSVoucherNull()
            Me(Me.tableCLTraSingleRpt.SVoucherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSVoucherTypeNull() As Boolean
            Return Me.IsNull(Me.tableCLTraSingleRpt.SVoucherTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSVoucherTypeNull()
            Me(Me.tableCLTraSingleRpt.SVoucherTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSBranchNull() As Boolean
            Return Me.IsNull(Me.tableCLTraSingleRpt.SBranchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSBranchNull()
            Me(Me.tableCLTraSingleRpt.SBranchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSDestBranchNull() As Boolean
            Return Me.IsNull(Me.tableCLTraSingleRpt.SDestBranchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSDestBranchNull()
            Me(Me.tableCLTraSingleRpt.SDestBranchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSInvNoNull() As Boolean
            Return Me.IsNull(Me.tableCLTraSingleRpt.SInvNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSInvNoNull()
            Me(Me.tableCLTraSingleRpt.SInvNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSPartyNull() As Boolean
            Return Me.IsNull(Me.tableCLTraSingleRpt.SPartyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSPartyNull()
            Me(Me.tableCLTraSingleRpt.SPartyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSTaxNoNull() As Boolean
            Return Me.IsNull(Me.tableCLTraSingleRpt.STaxNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSTaxNoNull()
            Me(Me.tableCLTraSingleRpt.STaxNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSReferenceNull() As Boolean
            Return Me.IsNull(Me.tableCLTraSingleRpt.SReferenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSReferenceNull()
            Me(Me.tableCLTraSingleRpt.SReferenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSPriceListNull() As Boolean
            Return Me.IsNull(Me.tableCLTraSingleRpt.SPriceListColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSPriceListNull()
            Me(Me.tableCLTraSingleRpt.SPriceListColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSEmployeeNull() As Boolean
            Return Me.IsNull(Me.tableCLTraSingleRpt.SEmployeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSEmployeeNull()
            Me(Me.tableCLTraSingleRpt.SEmployeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSUserNull() As Boolean
            Return Me.IsNull(Me.tableCLTraSingleRpt.SUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSUserNull()
            Me(Me.tableCLTraSingleRpt.SUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSTotalQtyNull() As Boolean
            Return Me.IsNull(Me.tableCLTraSingleRpt.STotalQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSTotalQtyNull()
            Me(Me.tableCLTraSingleRpt.STotalQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSGrandTotalNull() As Boolean
            Return Me.IsNull(Me.tableCLTraSingleRpt.SGrandTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSGrandTotalNull()
            Me(Me.tableCLTraSingleRpt.SGrandTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSDiscountNull() As Boolean
            Return Me.IsNull(Me.tableCLTraSingleRpt.SDiscountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSDiscountNull()
            Me(Me.tableCLTraSingleRpt.SDiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSTaxableAmtNull() As Boolean
            Return Me.IsNull(Me.tableCLTraSingleRpt.STaxableAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSTaxableAmtNull()
            Me(Me.tableCLTraSingleRpt.STaxableAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSNonTaxableAmtNull() As Boolean
            Return Me.IsNull(Me.tableCLTraSingleRpt.SNonTaxableAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSNonTaxableAmtNull()
            Me(Me.tableCLTraSingleRpt.SNonTaxableAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSTaxNull() As Boolean
            Return Me.IsNull(Me.tableCLTraSingleRpt.STaxColumn)
        End Function
        
    End Class
    
End Class
