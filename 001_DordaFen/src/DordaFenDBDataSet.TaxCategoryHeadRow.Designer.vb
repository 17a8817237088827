Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SMSStoreTBLRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSMSStrSMSTxtNull() As Boolean
            Return Me.IsNull(Me.tableSMSStoreTBL.SMSStrSMSTxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSMSStrSMSTxtNull()
            Me(Me.tableSMSStoreTBL.SMSStrSMSTxtColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TaxCategoryHeadRow
        Inherits Global.System.Data.DataRow
        
        Private tableTaxCategoryHead As TaxCategoryHeadDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTaxCategoryHead = CType(Me.Table, TaxCategoryHeadDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TAXCatID() As Integer
            Get
                Return CType(Me(Me.tableTaxCategoryHead.TAXCatIDColumn),Integer)
            End Get
            Set
                Me(Me.tableTaxCategoryHead.TAXCatIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TAXCatShorName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaxCategoryHead.TAXCatShorNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAXCatShorName' in table 'TaxCategoryHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxCategoryHead.TAXCatShorNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TAXCatDiscription() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaxCategoryHead.TAXCatDiscriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAXCatDiscription' in table 'TaxCategoryHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxCategoryHead.TAXCatDiscriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TAXCatShortNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaxCategoryHead.TAXCatShortNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAXCatShortNo' in table 'TaxCategoryHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxCategoryHead.TAXCatShortNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TAXCatCountry() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaxCategoryHead.TAXCatCountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAXCatCountry' in table 'TaxCategoryHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxCategoryHead.TAXCatCountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TAXCATAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTaxCategoryHead.TAXCATAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAXCATAmount' in table 'TaxCategoryHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxCategoryHead.TAXCATAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TAXCATAdjustment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTaxCategoryHead.TAXCATAdjustmentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAXCATAdjustment' in table 'TaxCategoryHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxCategoryHead.TAXCATAdjustmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TAXCATVatAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTaxCategoryHead.TAXCATVatAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAXCATVatAmt' in table 'TaxCategoryHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxCategoryHead.TAXCATVatAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TAXCatSorting() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaxCategoryHead.TAXCatSortingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAXCatSorting' in table 'TaxCategoryHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxCategoryHead.TAXCatSortingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsTAXCatShorNameNull() As Boolean
            Return Me.IsNull(Me.tableTaxCategoryHead.TAXCatShorNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetTAXCatShorNameNull()
            Me(Me.tableTaxCategoryHead.TAXCatShorNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsTAXCatDiscriptionNull() As Boolean
            Return Me.IsNull(Me.tableTaxCategoryHead.TAXCatDiscriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetTAXCatDiscriptionNull()
            Me(Me.tableTaxCategoryHead.TAXCatDiscriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsTAXCatShortNoNull() As Boolean
            Return Me.IsNull(Me.tableTaxCategoryHead.TAXCatShortNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetTAXCatShortNoNull()
            Me(Me.tableTaxCategoryHead.TAXCatShortNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsTAXCatCountryNull() As Boolean
            Return Me.IsNull(Me.tableTaxCategoryHead.TAXCatCountryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetTAXCatCountryNull()
            Me(Me.tableTaxCategoryHead.TAXCatCountryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsTAXCATAmountNull() As Boolean
            Return Me.IsNull(Me.tableTaxCategoryHead.TAXCATAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetTAXCATAmountNull()
            Me(Me.tableTaxCategoryHead.TAXCATAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsTAXCATAdjustmentNull() As Boolean
            Return Me.IsNull(Me.tableTaxCategoryHead.TAXCATAdjustmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetTAXCATAdjustmentNull()
            Me(Me.tableTaxCategoryHead.TAXCATAdjustmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsTAXCATVatAmtNull() As Boolean
            Return Me.IsNull(Me.tableTaxCategoryHead.TAXCATVatAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetTAXCATVatAmtNull()
            Me(Me.tableTaxCategoryHead.TAXCATVatAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsTAXCatSortingNull() As Boolean
            Return Me.IsNull(Me.tableTaxCategoryHead.TAXCatSortingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetTAXCatSortingNull()
            Me(Me.tableTaxCategoryHead.TAXCatSortingColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class CurrencyHeadRow
        Inherits Global.System.Data.DataRow
        
        Private tableCurrencyHead As CurrencyHeadDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCurrencyHead = CType(Me.Table, CurrencyHeadDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CurrencyID() As Integer
            Get
                Return CType(Me(Me.tableCurrencyHead.CurrencyIDColumn),Integer)
            End Get
            Set
                Me(Me.tableCurrencyHead.CurrencyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property Currency() As String
            Get
                Try 
                    Return CType(Me(Me.tableCurrencyHead.CurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Currency' in table 'CurrencyHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCurrencyHead.CurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CurrAmount() As String
            Get
                Try 
                    Return CType(Me(Me.tableCurrencyHead.CurrAmountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrAmount' in table 'CurrencyHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCurrencyHead.CurrAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CurrInwMajor() As String
            Get
                Try 
                    Return CType(Me(Me.tableCurrencyHead.CurrInwMajorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrInwMajor' in table 'CurrencyHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCurrencyHead.CurrInwMajorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CurrInwMinor() As String
            Get
                Try 
                    Return CType(Me(Me.tableCurrencyHead.CurrInwMinorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrInwMinor' in table 'CurrencyHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCurrencyHead.CurrInwMinorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CurrDecimalPlace() As String
            Get
                Try 
                    Return CType(Me(Me.tableCurrencyHead.CurrDecimalPlaceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrDecimalPlace' in table 'CurrencyHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCurrencyHead.CurrDecimalPlaceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsCurrencyNull() As Boolean
            Return Me.IsNull(Me.tableCurrencyHead.CurrencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetCurrencyNull()
            Me(Me.tableCurrencyHead.CurrencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsCurrAmountNull() As Boolean
            Return Me.IsNull(Me.tableCurrencyHead.CurrAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetCurrAmountNull()
            Me(Me.tableCurrencyHead.CurrAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsCurrInwMajorNull() As Boolean
            Return Me.IsNull(Me.tableCurrencyHead.CurrInwMajorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetCurrInwMajorNull()
            Me(Me.tableCurrencyHead.CurrInwMajorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsCurrInwMinorNull() As Boolean
            Return Me.IsNull(Me.tableCurrencyHead.CurrInwMinorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetCurrInwMinorNull()
            Me(Me.tableCurrencyHead.CurrInwMinorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsCurrDecimalPlaceNull() As Boolean
            Return Me.IsNull(Me.tableCurrencyHead.CurrDecimalPlaceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetCurrDecimalPlaceNull()
            Me(Me.tableCurrencyHead.CurrDecimalPlaceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ActivityMonitor2Row
        Inherits Global.System.Data.DataRow
        
        Private tableActivityMonitor2 As ActivityMonitor2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableActivityMonitor2 = CType(Me.Table, ActivityMonitor2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AMID() As Integer
            Get
                Return CType(Me(Me.tableActivityMonitor2.AMIDColumn),Integer)
            End Get
            Set
                Me(Me.tableActivityMonitor2.AMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AMDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableActivityMonitor2.AMDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AMDate' in table 'ActivityMonitor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActivityMonitor2.AMDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AMDateTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableActivityMonitor2.AMDateTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AMDateTime' in table 'ActivityMonitor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActivityMonitor2.AMDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AMPCName() As String
            Get
                Try 
                    Return CType(Me(Me.tableActivityMonitor2.AMPCNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AMPCName' in table 'ActivityMonitor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActivityMonitor2.AMPCNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AMUser() As String
            Get
                Try 
                    Return CType(Me(Me.tableActivityMonitor2.AMUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AMUser' in table 'ActivityMonitor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActivityMonitor2.AMUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AMAction() As String
            Get
                Try 
                    Return CType(Me(Me.tableActivityMonitor2.AMActionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AMAction' in table 'ActivityMonitor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActivityMonitor2.AMActionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AMBranch() As String
            Get
                Try 
                    Return CType(Me(Me.tableActivityMonitor2.AMBranchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AMBranch' in table 'ActivityMonitor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActivityMonitor2.AMBranchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AMVCType() As String
            Get
                Try 
                    Return CType(Me(Me.tableActivityMonitor2.AMVCTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AMVCType' in table 'ActivityMonitor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActivityMonitor2.AMVCTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AMVCName() As String
            Get
                Try 
                    Return CType(Me(Me.tableActivityMonitor2.AMVCNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AMVCName' in table 'ActivityMonitor2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActivityMonitor2.AMVCNameColumn) = value
            End Set
        End Property
    End Class
    
End Class
