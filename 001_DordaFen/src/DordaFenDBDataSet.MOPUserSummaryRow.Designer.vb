Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MOPEmployeeSummaryRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MOPEmployeePurchsaeAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMOPEmployeeSummary.MOPEmployeePurchsaeAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOPEmployeePurchsaeAmt' in table 'MOPEmployeeSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMOPEmployeeSummary.MOPEmployeePurchsaeAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MOPEmployeePurchRtnAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMOPEmployeeSummary.MOPEmployeePurchRtnAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOPEmployeePurchRtnAmt' in table 'MOPEmployeeSummary' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMOPEmployeeSummary.MOPEmployeePurchRtnAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMOPEmployeeaccountNull() As Boolean
            Return Me.IsNull(Me.tableMOPEmployeeSummary.MOPEmployeeaccountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMOPEmployeeaccountNull()
            Me(Me.tableMOPEmployeeSummary.MOPEmployeeaccountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMOPEmployeeSalesAmtNull() As Boolean
            Return Me.IsNull(Me.tableMOPEmployeeSummary.MOPEmployeeSalesAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMOPEmployeeSalesAmtNull()
            Me(Me.tableMOPEmployeeSummary.MOPEmployeeSalesAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMOPEmployeeSalesReturnAmtNull() As Boolean
            Return Me.IsNull(Me.tableMOPEmployeeSummary.MOPEmployeeSalesReturnAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMOPEmployeeSalesReturnAmtNull()
            Me(Me.tableMOPEmployeeSummary.MOPEmployeeSalesReturnAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMOPEmployeePurchsaeAmtNull() As Boolean
            Return Me.IsNull(Me.tableMOPEmployeeSummary.MOPEmployeePurchsaeAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMOPEmployeePurchsaeAmtNull()
            Me(Me.tableMOPEmployeeSummary.MOPEmployeePurchsaeAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMOPEmployeePurchRtnAmtNull() As Boolean
            Return Me.IsNull(Me.tableMOPEmployeeSummary.MOPEmployeePurchRtnAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMOPEmployeePurchRtnAmtNull()
            Me(Me.tableMOPEmployeeSummary.MOPEmployeePurchRtnAmtColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class MOPUserSummaryRow
        Inherits Global.System.Data.DataRow
        
        Private tableMOPUserSummary As MOPUserSummaryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMOPUserSummary = CType(Me.Table,MOPUserSummaryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MOPUserID() As Integer
            Get
                Return CType(Me(Me.tableMOPUserSummary.MOPUserIDColumn),Integer)
            End Get
            Set
                Me(Me.tableMOPUserSummary.MOPUserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MOPUseraccount() As String
            Get
                Try 
                    Return CType(Me(Me.tableMOPUserSummary.MOPUseraccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOPUseraccount' in table 'MOPUserSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMOPUserSummary.MOPUseraccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MOPUserSalesAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMOPUserSummary.MOPUserSalesAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOPUserSalesAmt' in table 'MOPUserSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMOPUserSummary.MOPUserSalesAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MOPUserSalesReturnAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMOPUserSummary.MOPUserSalesReturnAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOPUserSalesReturnAmt' in table 'MOPUserSummary' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableMOPUserSummary.MOPUserSalesReturnAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MOPUserPurchsaeAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMOPUserSummary.MOPUserPurchsaeAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOPUserPurchsaeAmt' in table 'MOPUserSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMOPUserSummary.MOPUserPurchsaeAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MOPUserPurchRtnAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMOPUserSummary.MOPUserPurchRtnAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOPUserPurchRtnAmt' in table 'MOPUserSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMOPUserSummary.MOPUserPurchRtnAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMOPUseraccountNull() As Boolean
            Return Me.IsNull(Me.tableMOPUserSummary.MOPUseraccountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMOPUseraccountNull()
            Me(Me.tableMOPUserSummary.MOPUseraccountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMOPUserSalesAmtNull() As Boolean
            Return Me.IsNull(Me.tableMOPUserSummary.MOPUserSalesAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMOPUserSalesAmtNull()
            Me(Me.tableMOPUserSummary.MOPUserSalesAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMOPUserSalesReturnAmtNull() As Boolean
            Return Me.IsNull(Me.tableMOPUserSummary.MOPUserSalesReturnAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMOPUserSalesReturnAmtNull()
            Me(Me.tableMOPUserSummary.MOPUserSalesReturnAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMOPUserPurchsaeAmtNull() As Boolean
            Return Me.IsNull(Me.tableMOPUserSummary.MOPUserPurchsaeAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMOPUserPurchsaeAmtNull()
            Me(Me.tableMOPUserSummary.MOPUserPurchsaeAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMOPUserPurchRtnAmtNull() As Boolean
            Return Me.IsNull(Me.tableMOPUserSummary.MOPUserPurchRtnAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMOPUserPurchRtnAmtNull()
            Me(Me.tableMOPUserSummary.MOPUserPurchRtnAmtColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ZPOSReportRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableZPOSReport = CType(Me.Table,ZPOSReportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ZID() As Integer
            Get
                Return CType(Me(Me.tableZPOSReport.ZIDColumn),Integer)
            End Get
            Set
                Me(Me.tableZPOSReport.ZIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property Zdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableZPOSReport.ZdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zdate' in table 'ZPOSReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZPOSReport.ZdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ZUser() As String
            Get
                Try 
                    Return CType(Me(Me.tableZPOSReport.ZUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZUser' in table 'ZPOSReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZPOSReport.ZUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ZShift() As String
            Get
                Try 
                    Return CType(Me(Me.tableZPOSReport.ZShiftColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZShift' in table 'ZPOSReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZPOSReport.ZShiftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ZOpeningCash() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZPOSReport.ZOpeningCashColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZOpeningCash' in table 'ZPOSReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZPOSReport.ZOpeningCashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ZOpeningBank() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZPOSReport.ZOpeningBankColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZOpeningBank' in table 'ZPOSReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZPOSReport.ZOpeningBankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ZOpeningSave() As String
            Get
                Try 
                    Return CType(Me(Me.tableZPOSReport.ZOpeningSaveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZOpeningSave' in table 'ZPOSReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZPOSReport.ZOpeningSaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ZClosingCash() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZPOSReport.ZClosingCashColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZClosingCash' in table 'ZPOSReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZPOSReport.ZClosingCashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ZClosingBank() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZPOSReport.ZClosingBankColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZClosingBank' in table 'ZPOSReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZPOSReport.ZClosingBankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ZClosingSave() As String
            Get
                Try 
                    Return CType(Me(Me.tableZPOSReport.ZClosingSaveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZClosingSave' in table 'ZPOSReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZPOSReport.ZClosingSaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ZCashSales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZPOSReport.ZCashSalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZCashSales' in table 'ZPOSReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZPOSReport.ZCashSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ZCashReturn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZPOSReport.ZCashReturnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZCashReturn' in table 'ZPOSReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZPOSReport.ZCashReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ZNetCashSales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZPOSReport.ZNetCashSalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZNetCashSales' in table 'ZPOSReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZPOSReport.ZNetCashSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ZNetCash() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZPOSReport.ZNetCashColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZNetCash' in table 'ZPOSReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZPOSReport.ZNetCashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ZBankSales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZPOSReport.ZBankSalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZBankSales' in table 'ZPOSReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZPOSReport.ZBankSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ZBankReturn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZPOSReport.ZBankReturnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZBankReturn' in table 'ZPOSReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZPOSReport.ZBankReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ZNetBankSales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZPOSReport.ZNetBankSalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZNetBankSales' in table 'ZPOSReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZPOSReport.ZNetBankSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ZNetBank() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZPOSReport.ZNetBankColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZNetBank' in table 'ZPOSReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZPOSReport.ZNetBankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ZCollectionSys() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZPOSReport.ZCollectionSysColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZCollectionSys' in table 'ZPOSReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZPOSReport.ZCollectionSysColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
