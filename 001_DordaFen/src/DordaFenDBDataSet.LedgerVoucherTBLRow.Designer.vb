Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LedgerMainTBLRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetLedDueDateNull()
            Me(Me.tableLedgerMainTBL.LedDueDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSourceBranchNull() As Boolean
            Return Me.IsNull(Me.tableLedgerMainTBL.SourceBranchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSourceBranchNull()
            Me(Me.tableLedgerMainTBL.SourceBranchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsDestinationBranchNull() As Boolean
            Return Me.IsNull(Me.tableLedgerMainTBL.DestinationBranchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetDestinationBranchNull()
            Me(Me.tableLedgerMainTBL.DestinationBranchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsProjectOrWIPRefNull() As Boolean
            Return Me.IsNull(Me.tableLedgerMainTBL.ProjectOrWIPRefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetProjectOrWIPRefNull()
            Me(Me.tableLedgerMainTBL.ProjectOrWIPRefColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class LedgerVoucherTBLRow
        Inherits Global.System.Data.DataRow
        
        Private tableLedgerVoucherTBL As LedgerVoucherTBLDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLedgerVoucherTBL = CType(Me.Table,LedgerVoucherTBLDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedSinID() As Integer
            Get
                Return CType(Me(Me.tableLedgerVoucherTBL.LedSinIDColumn),Integer)
            End Get
            Set
                Me(Me.tableLedgerVoucherTBL.LedSinIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedSinVoucherName() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerVoucherTBL.LedSinVoucherNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedSinVoucherName' in table 'LedgerVoucherTBL' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerVoucherTBL.LedSinVoucherNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedSinVoucherType() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerVoucherTBL.LedSinVoucherTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedSinVoucherType' in table 'LedgerVoucherTBL' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerVoucherTBL.LedSinVoucherTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedSinBranch() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerVoucherTBL.LedSinBranchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedSinBranch' in table 'LedgerVoucherTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerVoucherTBL.LedSinBranchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedSinVoucherNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLedgerVoucherTBL.LedSinVoucherNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedSinVoucherNo' in table 'LedgerVoucherTBL' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerVoucherTBL.LedSinVoucherNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedSinVoucherDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLedgerVoucherTBL.LedSinVoucherDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedSinVoucherDate' in table 'LedgerVoucherTBL' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerVoucherTBL.LedSinVoucherDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedSinPosingDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLedgerVoucherTBL.LedSinPosingDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedSinPosingDate' in table 'LedgerVoucherTBL' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerVoucherTBL.LedSinPosingDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedSinSno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLedgerVoucherTBL.LedSinSnoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedSinSno' in table 'LedgerVoucherTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerVoucherTBL.LedSinSnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedSinDebitLedger() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerVoucherTBL.LedSinDebitLedgerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedSinDebitLedger' in table 'LedgerVoucherTBL' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerVoucherTBL.LedSinDebitLedgerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedSinCreditLedger() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerVoucherTBL.LedSinCreditLedgerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedSinCreditLedger' in table 'LedgerVoucherTBL' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerVoucherTBL.LedSinCreditLedgerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedSinGroup() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerVoucherTBL.LedSinGroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedSinGroup' in table 'LedgerVoucherTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerVoucherTBL.LedSinGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedSinUnder() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerVoucherTBL.LedSinUnderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedSinUnder' in table 'LedgerVoucherTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerVoucherTBL.LedSinUnderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedSinNarration() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerVoucherTBL.LedSinNarrationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedSinNarration' in table 'LedgerVoucherTBL' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerVoucherTBL.LedSinNarrationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedSinAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLedgerVoucherTBL.LedSinAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedSinAmount' in table 'LedgerVoucherTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerVoucherTBL.LedSinAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedSinInwords() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerVoucherTBL.LedSinInwordsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedSinInwords' in table 'LedgerVoucherTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerVoucherTBL.LedSinInwordsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedSinUser() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerVoucherTBL.LedSinUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedSinUser' in table 'LedgerVoucherTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerVoucherTBL.LedSinUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedSingGroupLed2() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerVoucherTBL.LedSingGroupLed2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedSingGroupLed2' in table 'LedgerVoucherTBL' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerVoucherTBL.LedSingGroupLed2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedSingUnderLed2() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerVoucherTBL.LedSingUnderLed2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedSingUnderLed2' in table 'LedgerVoucherTBL' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerVoucherTBL.LedSingUnderLed2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedSingChqNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerVoucherTBL.LedSingChqNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedSingChqNo' in table 'LedgerVoucherTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerVoucherTBL.LedSingChqNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedSingParty() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerVoucherTBL.LedSingPartyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedSingParty' in table 'LedgerVoucherTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerVoucherTBL.LedSingPartyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedSingTaxNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerVoucherTBL.LedSingTaxNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedSingTaxNo' in table 'LedgerVoucherTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerVoucherTBL.LedSingTaxNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedSingGrandTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLedgerVoucherTBL.LedSingGrandTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedSingGrandTotal' in table 'LedgerVoucherTBL' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerVoucherTBL.LedSingGrandTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedSingTaxPer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLedgerVoucherTBL.LedSingTaxPerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedSingTaxPer' in table 'LedgerVoucherTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerVoucherTBL.LedSingTaxPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedSingTaxAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLedgerVoucherTBL.LedSingTaxAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedSingTaxAmount' in table 'LedgerVoucherTBL' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerVoucherTBL.LedSingTaxAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedSingProjectRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerVoucherTBL.LedSingProjectRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedSingProjectRef' in table 'LedgerVoucherTBL' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerVoucherTBL.LedSingProjectRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedTAXCatShortNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerVoucherTBL.LedTAXCatShortNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedTAXCatShortNo' in table 'LedgerVoucherTBL' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerVoucherTBL.LedTAXCatShortNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedPaymentStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerVoucherTBL.LedPaymentStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedPaymentStatus' in table 'LedgerVoucherTBL' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerVoucherTBL.LedPaymentStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedSinDateTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerVoucherTBL.LedSinDateTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedSinDateTime' in table 'LedgerVoucherTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerVoucherTBL.LedSinDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedSinEmployee() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerVoucherTBL.LedSinEmployeeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedSinEmployee' in table 'LedgerVoucherTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerVoucherTBL.LedSinEmployeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedSinExtraAccCalc() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerVoucherTBL.LedSinExtraAccCalcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedSinExtraAccCalc' in table 'LedgerVoucherTBL' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerVoucherTBL.LedSinExtraAccCalcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedSinAct() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerVoucherTBL.LedSinActColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedSinAct' in table 'LedgerVoucherTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerVoucherTBL.LedSinActColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsLedSinVoucherNameNull() As Boolean
            Return Me.IsNull(Me.tableLedgerVoucherTBL.LedSinVoucherNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetLedSinVoucherNameNull()
            Me(Me.tableLedgerVoucherTBL.LedSinVoucherNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsLedSinVoucherTypeNull() As Boolean
            Return Me.IsNull(Me.tableLedgerVoucherTBL.LedSinVoucherTypeColumn)
        End Function
        
    End Class
    
End Class
