Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MOPSummaryRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MOPsID() As Integer
            Get
                Return CType(Me(Me.tableMOPSummary.MOPsIDColumn),Integer)
            End Get
            Set
                Me(Me.tableMOPSummary.MOPsIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MOPaccount() As String
            Get
                Try 
                    Return CType(Me(Me.tableMOPSummary.MOPaccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOPaccount' in table 'MOPSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMOPSummary.MOPaccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MOPAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMOPSummary.MOPAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOPAmt' in table 'MOPSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMOPSummary.MOPAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MOPSalesRtn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMOPSummary.MOPSalesRtnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOPSalesRtn' in table 'MOPSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMOPSummary.MOPSalesRtnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MOPPurchase() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMOPSummary.MOPPurchaseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOPPurchase' in table 'MOPSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMOPSummary.MOPPurchaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MOPPurchaseReturn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMOPSummary.MOPPurchaseReturnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOPPurchaseReturn' in table 'MOPSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMOPSummary.MOPPurchaseReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMOPaccountNull() As Boolean
            Return Me.IsNull(Me.tableMOPSummary.MOPaccountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMOPaccountNull()
            Me(Me.tableMOPSummary.MOPaccountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMOPAmtNull() As Boolean
            Return Me.IsNull(Me.tableMOPSummary.MOPAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMOPAmtNull()
            Me(Me.tableMOPSummary.MOPAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMOPSalesRtnNull() As Boolean
            Return Me.IsNull(Me.tableMOPSummary.MOPSalesRtnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMOPSalesRtnNull()
            Me(Me.tableMOPSummary.MOPSalesRtnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMOPPurchaseNull() As Boolean
            Return Me.IsNull(Me.tableMOPSummary.MOPPurchaseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMOPPurchaseNull()
            Me(Me.tableMOPSummary.MOPPurchaseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMOPPurchaseReturnNull() As Boolean
            Return Me.IsNull(Me.tableMOPSummary.MOPPurchaseReturnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMOPPurchaseReturnNull()
            Me(Me.tableMOPSummary.MOPPurchaseReturnColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class MOPBankSummaryRow
        Inherits Global.System.Data.DataRow
        
        Private tableMOPBankSummary As MOPBankSummaryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMOPBankSummary = CType(Me.Table,MOPBankSummaryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MOPBankID() As Integer
            Get
                Return CType(Me(Me.tableMOPBankSummary.MOPBankIDColumn),Integer)
            End Get
            Set
                Me(Me.tableMOPBankSummary.MOPBankIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MOPBankaccount() As String
            Get
                Try 
                    Return CType(Me(Me.tableMOPBankSummary.MOPBankaccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOPBankaccount' in table 'MOPBankSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMOPBankSummary.MOPBankaccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MOPBankSalesAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMOPBankSummary.MOPBankSalesAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOPBankSalesAmt' in table 'MOPBankSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMOPBankSummary.MOPBankSalesAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MOPBankSalesReturnAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMOPBankSummary.MOPBankSalesReturnAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOPBankSalesReturnAmt' in table 'MOPBankSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMOPBankSummary.MOPBankSalesReturnAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MOPBankPurchsaeAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMOPBankSummary.MOPBankPurchsaeAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOPBankPurchsaeAmt' in table 'MOPBankSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMOPBankSummary.MOPBankPurchsaeAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MOPBankPurchRtnAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMOPBankSummary.MOPBankPurchRtnAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOPBankPurchRtnAmt' in table 'MOPBankSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMOPBankSummary.MOPBankPurchRtnAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMOPBankaccountNull() As Boolean
            Return Me.IsNull(Me.tableMOPBankSummary.MOPBankaccountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMOPBankaccountNull()
            Me(Me.tableMOPBankSummary.MOPBankaccountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMOPBankSalesAmtNull() As Boolean
            Return Me.IsNull(Me.tableMOPBankSummary.MOPBankSalesAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMOPBankSalesAmtNull()
            Me(Me.tableMOPBankSummary.MOPBankSalesAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMOPBankSalesReturnAmtNull() As Boolean
            Return Me.IsNull(Me.tableMOPBankSummary.MOPBankSalesReturnAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMOPBankSalesReturnAmtNull()
            Me(Me.tableMOPBankSummary.MOPBankSalesReturnAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMOPBankPurchsaeAmtNull() As Boolean
            Return Me.IsNull(Me.tableMOPBankSummary.MOPBankPurchsaeAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMOPBankPurchsaeAmtNull()
            Me(Me.tableMOPBankSummary.MOPBankPurchsaeAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMOPBankPurchRtnAmtNull() As Boolean
            Return Me.IsNull(Me.tableMOPBankSummary.MOPBankPurchRtnAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMOPBankPurchRtnAmtNull()
            Me(Me.tableMOPBankSummary.MOPBankPurchRtnAmtColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class MOPCreditSummaryRow
        Inherits Global.System.Data.DataRow
        
        Private tableMOPCreditSummary As MOPCreditSummaryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMOPCreditSummary = CType(Me.Table,MOPCreditSummaryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MOPCreditID() As Integer
            Get
                Return CType(Me(Me.tableMOPCreditSummary.MOPCreditIDColumn),Integer)
            End Get
            Set
                Me(Me.tableMOPCreditSummary.MOPCreditIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MOPCreditaccount() As String
            Get
                Try 
                    Return CType(Me(Me.tableMOPCreditSummary.MOPCreditaccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOPCreditaccount' in table 'MOPCreditSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMOPCreditSummary.MOPCreditaccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MOPCreditSalesAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMOPCreditSummary.MOPCreditSalesAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOPCreditSalesAmt' in table 'MOPCreditSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMOPCreditSummary.MOPCreditSalesAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MOPCreditSalesReturnAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMOPCreditSummary.MOPCreditSalesReturnAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOPCreditSalesReturnAmt' in table 'MOPCreditSummary' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMOPCreditSummary.MOPCreditSalesReturnAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MOPCreditPurchsaeAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMOPCreditSummary.MOPCreditPurchsaeAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOPCreditPurchsaeAmt' in table 'MOPCreditSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMOPCreditSummary.MOPCreditPurchsaeAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MOPCreditPurchRtnAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMOPCreditSummary.MOPCreditPurchRtnAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOPCreditPurchRtnAmt' in table 'MOPCreditSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMOPCreditSummary.MOPCreditPurchRtnAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMOPCreditaccountNull() As Boolean
            Return Me.IsNull(Me.tableMOPCreditSummary.MOPCreditaccountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMOPCreditaccountNull()
            Me(Me.tableMOPCreditSummary.MOPCreditaccountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMOPCreditSalesAmtNull() As Boolean
            Return Me.IsNull(Me.tableMOPCreditSummary.MOPCreditSalesAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMOPCreditSalesAmtNull()
            Me(Me.tableMOPCreditSummary.MOPCreditSalesAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMOPCreditSalesReturnAmtNull() As Boolean
            Return Me.IsNull(Me.tableMOPCreditSummary.MOPCreditSalesReturnAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMOPCreditSalesReturnAmtNull()
            Me(Me.tableMOPCreditSummary.MOPCreditSalesReturnAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMOPCreditPurchsaeAmtNull() As Boolean
            Return Me.IsNull(Me.tableMOPCreditSummary.MOPCreditPurchsaeAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMOPCreditPurchsaeAmtNull()
            Me(Me.tableMOPCreditSummary.MOPCreditPurchsaeAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMOPCreditPurchRtnAmtNull() As Boolean
            Return Me.IsNull(Me.tableMOPCreditSummary.MOPCreditPurchRtnAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMOPCreditPurchRtnAmtNull()
            Me(Me.tableMOPCreditSummary.MOPCreditPurchRtnAmtColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MOPEmployeeSummaryRow
        Inherits Global.System.Data.DataRow
        
        Private tableMOPEmployeeSummary As MOPEmployeeSummaryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMOPEmployeeSummary = CType(Me.Table,MOPEmployeeSummaryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MOPEmployeeID() As Integer
            Get
                Return CType(Me(Me.tableMOPEmployeeSummary.MOPEmployeeIDColumn),Integer)
            End Get
            Set
                Me(Me.tableMOPEmployeeSummary.MOPEmployeeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MOPEmployeeaccount() As String
            Get
                Try 
                    Return CType(Me(Me.tableMOPEmployeeSummary.MOPEmployeeaccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOPEmployeeaccount' in table 'MOPEmployeeSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMOPEmployeeSummary.MOPEmployeeaccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MOPEmployeeSalesAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMOPEmployeeSummary.MOPEmployeeSalesAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOPEmployeeSalesAmt' in table 'MOPEmployeeSummary' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableMOPEmployeeSummary.MOPEmployeeSalesAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MOPEmployeeSalesReturnAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMOPEmployeeSummary.MOPEmployeeSalesReturnAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOPEmployeeSalesReturnAmt' in table 'MOPEmployeeSummary' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMOPEmployeeSummary.MOPEmployeeSalesReturnAmtColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
