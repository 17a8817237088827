Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TradingAccountRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsDrAdjustAmtTNull() As Boolean
            Return Me.IsNull(Me.tableTradingAccount.DrAdjustAmtTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetDrAdjustAmtTNull()
            Me(Me.tableTradingAccount.DrAdjustAmtTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsDrAmtTNull() As Boolean
            Return Me.IsNull(Me.tableTradingAccount.DrAmtTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetDrAmtTNull()
            Me(Me.tableTradingAccount.DrAmtTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsCrParticularsTNull() As Boolean
            Return Me.IsNull(Me.tableTradingAccount.CrParticularsTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetCrParticularsTNull()
            Me(Me.tableTradingAccount.CrParticularsTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsCrAdjustAmtTNull() As Boolean
            Return Me.IsNull(Me.tableTradingAccount.CrAdjustAmtTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetCrAdjustAmtTNull()
            Me(Me.tableTradingAccount.CrAdjustAmtTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsCrAmtTNull() As Boolean
            Return Me.IsNull(Me.tableTradingAccount.CrAmtTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetCrAmtTNull()
            Me(Me.tableTradingAccount.CrAmtTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class PhysicalInventoryRegisterRow
        Inherits Global.System.Data.DataRow
        
        Private tablePhysicalInventoryRegister As PhysicalInventoryRegisterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePhysicalInventoryRegister = CType(Me.Table,PhysicalInventoryRegisterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property PRegID() As Integer
            Get
                Return CType(Me(Me.tablePhysicalInventoryRegister.PRegIDColumn),Integer)
            End Get
            Set
                Me(Me.tablePhysicalInventoryRegister.PRegIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property Tittle() As String
            Get
                Try 
                    Return CType(Me(Me.tablePhysicalInventoryRegister.TittleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tittle' in table 'PhysicalInventoryRegister' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePhysicalInventoryRegister.TittleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tablePhysicalInventoryRegister.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'PhysicalInventoryRegister' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePhysicalInventoryRegister.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property OpeningStockAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePhysicalInventoryRegister.OpeningStockAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpeningStockAmount' in table 'PhysicalInventoryRegister' is " & _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePhysicalInventoryRegister.OpeningStockAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ClossingStockAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePhysicalInventoryRegister.ClossingStockAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClossingStockAmount' in table 'PhysicalInventoryRegister' is" & _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePhysicalInventoryRegister.ClossingStockAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property Branch() As String
            Get
                Try 
                    Return CType(Me(Me.tablePhysicalInventoryRegister.BranchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Branch' in table 'PhysicalInventoryRegister' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePhysicalInventoryRegister.BranchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsTittleNull() As Boolean
            Return Me.IsNull(Me.tablePhysicalInventoryRegister.TittleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetTittleNull()
            Me(Me.tablePhysicalInventoryRegister.TittleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tablePhysicalInventoryRegister.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetDescriptionNull()
            Me(Me.tablePhysicalInventoryRegister.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsOpeningStockAmountNull() As Boolean
            Return Me.IsNull(Me.tablePhysicalInventoryRegister.OpeningStockAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetOpeningStockAmountNull()
            Me(Me.tablePhysicalInventoryRegister.OpeningStockAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsClossingStockAmountNull() As Boolean
            Return Me.IsNull(Me.tablePhysicalInventoryRegister.ClossingStockAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetClossingStockAmountNull()
            Me(Me.tablePhysicalInventoryRegister.ClossingStockAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsBranchNull() As Boolean
            Return Me.IsNull(Me.tablePhysicalInventoryRegister.BranchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetBranchNull()
            Me(Me.tablePhysicalInventoryRegister.BranchColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class BalanceSheetAssetsRow
        Inherits Global.System.Data.DataRow
        
        Private tableBalanceSheetAssets As BalanceSheetAssetsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBalanceSheetAssets = CType(Me.Table,BalanceSheetAssetsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BLAsID() As Integer
            Get
                Return CType(Me(Me.tableBalanceSheetAssets.BLAsIDColumn),Integer)
            End Get
            Set
                Me(Me.tableBalanceSheetAssets.BLAsIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BLParticularsAs() As String
            Get
                Try 
                    Return CType(Me(Me.tableBalanceSheetAssets.BLParticularsAsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BLParticularsAs' in table 'BalanceSheetAssets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanceSheetAssets.BLParticularsAsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BLOpeningAs() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBalanceSheetAssets.BLOpeningAsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BLOpeningAs' in table 'BalanceSheetAssets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanceSheetAssets.BLOpeningAsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BLcurrentAs() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBalanceSheetAssets.BLcurrentAsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BLcurrentAs' in table 'BalanceSheetAssets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanceSheetAssets.BLcurrentAsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BLTotalAs() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBalanceSheetAssets.BLTotalAsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BLTotalAs' in table 'BalanceSheetAssets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanceSheetAssets.BLTotalAsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BLNetTotalAs() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBalanceSheetAssets.BLNetTotalAsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BLNetTotalAs' in table 'BalanceSheetAssets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanceSheetAssets.BLNetTotalAsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsBLParticularsAsNull() As Boolean
            Return Me.IsNull(Me.tableBalanceSheetAssets.BLParticularsAsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetBLParticularsAsNull()
            Me(Me.tableBalanceSheetAssets.BLParticularsAsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsBLOpeningAsNull() As Boolean
            Return Me.IsNull(Me.tableBalanceSheetAssets.BLOpeningAsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetBLOpeningAsNull()
            Me(Me.tableBalanceSheetAssets.BLOpeningAsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsBLcurrentAsNull() As Boolean
            Return Me.IsNull(Me.tableBalanceSheetAssets.BLcurrentAsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetBLcurrentAsNull()
            Me(Me.tableBalanceSheetAssets.BLcurrentAsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsBLTotalAsNull() As Boolean
            Return Me.IsNull(Me.tableBalanceSheetAssets.BLTotalAsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetBLTotalAsNull()
            Me(Me.tableBalanceSheetAssets.BLTotalAsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsBLNetTotalAsNull() As Boolean
            Return Me.IsNull(Me.tableBalanceSheetAssets.BLNetTotalAsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetBLNetTotalAsNull()
            Me(Me.tableBalanceSheetAssets.BLNetTotalAsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class BalanceSheetLiabilitiesRow
        Inherits Global.System.Data.DataRow
        
        Private tableBalanceSheetLiabilities As BalanceSheetLiabilitiesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBalanceSheetLiabilities = CType(Me.Table,BalanceSheetLiabilitiesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BLLiID() As Integer
            Get
                Return CType(Me(Me.tableBalanceSheetLiabilities.BLLiIDColumn),Integer)
            End Get
            Set
                Me(Me.tableBalanceSheetLiabilities.BLLiIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BLParticularsLi() As String
            Get
                Try 
                    Return CType(Me(Me.tableBalanceSheetLiabilities.BLParticularsLiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BLParticularsLi' in table 'BalanceSheetLiabilities' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanceSheetLiabilities.BLParticularsLiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BLOpeningLi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBalanceSheetLiabilities.BLOpeningLiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BLOpeningLi' in table 'BalanceSheetLiabilities' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanceSheetLiabilities.BLOpeningLiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BLcurrentLi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBalanceSheetLiabilities.BLcurrentLiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BLcurrentLi' in table 'BalanceSheetLiabilities' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanceSheetLiabilities.BLcurrentLiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BLTotalLi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBalanceSheetLiabilities.BLTotalLiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BLTotalLi' in table 'BalanceSheetLiabilities' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanceSheetLiabilities.BLTotalLiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BLNetTotalLi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBalanceSheetLiabilities.BLNetTotalLiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BLNetTotalLi' in table 'BalanceSheetLiabilities' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanceSheetLiabilities.BLNetTotalLiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsBLParticularsLiNull() As Boolean
            Return Me.IsNull(Me.tableBalanceSheetLiabilities.BLParticularsLiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetBLParticularsLiNull()
            Me(Me.tableBalanceSheetLiabilities.BLParticularsLiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsBLOpeningLiNull() As Boolean
            Return Me.IsNull(Me.tableBalanceSheetLiabilities.BLOpeningLiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetBLOpeningLiNull()
            Me(Me.tableBalanceSheetLiabilities.BLOpeningLiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsBLcurrentLiNull() As Boolean
            Return Me.IsNull(Me.tableBalanceSheetLiabilities.BLcurrentLiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetBLcurrentLiNull()
            Me(Me.tableBalanceSheetLiabilities.BLcurrentLiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsBLTotalLiNull() As Boolean
            Return Me.IsNull(Me.tableBalanceSheetLiabilities.BLTotalLiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetBLTotalLiNull()
            Me(Me.tableBalanceSheetLiabilities.BLTotalLiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsBLNetTotalLiNull() As Boolean
            Return Me.IsNull(Me.tableBalanceSheetLiabilities.BLNetTotalLiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetBLNetTotalLiNull()
            Me(Me.tableBalanceSheetLiabilities.BLNetTotalLiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MOPSummaryRow
        Inherits Global.System.Data.DataRow
        
        Private tableMOPSummary As MOPSummaryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMOPSummary = CType(Me.Table,MOPSummaryDataTable)
        End Sub
        
    End Class
    
End Class
