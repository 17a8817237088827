Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TransactionSingleTBLRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMSRefImageURL2Null() As Boolean
            Return Me.IsNull(Me.tableTransactionSingleTBL.MSRefImageURL2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMSRefImageURL2Null()
            Me(Me.tableTransactionSingleTBL.MSRefImageURL2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMSRefImage2Null() As Boolean
            Return Me.IsNull(Me.tableTransactionSingleTBL.MSRefImage2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMSRefImage2Null()
            Me(Me.tableTransactionSingleTBL.MSRefImage2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMSRefImageURL3Null() As Boolean
            Return Me.IsNull(Me.tableTransactionSingleTBL.MSRefImageURL3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMSRefImageURL3Null()
            Me(Me.tableTransactionSingleTBL.MSRefImageURL3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMSRefImage3Null() As Boolean
            Return Me.IsNull(Me.tableTransactionSingleTBL.MSRefImage3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMSRefImage3Null()
            Me(Me.tableTransactionSingleTBL.MSRefImage3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMSRefImageURL4Null() As Boolean
            Return Me.IsNull(Me.tableTransactionSingleTBL.MSRefImageURL4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMSRefImageURL4Null()
            Me(Me.tableTransactionSingleTBL.MSRefImageURL4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMSRefImage4Null() As Boolean
            Return Me.IsNull(Me.tableTransactionSingleTBL.MSRefImage4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMSRefImage4Null()
            Me(Me.tableTransactionSingleTBL.MSRefImage4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMSRefImageURL5Null() As Boolean
            Return Me.IsNull(Me.tableTransactionSingleTBL.MSRefImageURL5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMSRefImageURL5Null()
            Me(Me.tableTransactionSingleTBL.MSRefImageURL5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMSRefImage5Null() As Boolean
            Return Me.IsNull(Me.tableTransactionSingleTBL.MSRefImage5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMSRefImage5Null()
            Me(Me.tableTransactionSingleTBL.MSRefImage5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMSRefImageURL6Null() As Boolean
            Return Me.IsNull(Me.tableTransactionSingleTBL.MSRefImageURL6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMSRefImageURL6Null()
            Me(Me.tableTransactionSingleTBL.MSRefImageURL6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMSRefImage6Null() As Boolean
            Return Me.IsNull(Me.tableTransactionSingleTBL.MSRefImage6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMSRefImage6Null()
            Me(Me.tableTransactionSingleTBL.MSRefImage6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsIsOpenVoucherNull() As Boolean
            Return Me.IsNull(Me.tableTransactionSingleTBL.IsOpenVoucherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetIsOpenVoucherNull()
            Me(Me.tableTransactionSingleTBL.IsOpenVoucherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsOpenVoucherPCNameNull() As Boolean
            Return Me.IsNull(Me.tableTransactionSingleTBL.OpenVoucherPCNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetOpenVoucherPCNameNull()
            Me(Me.tableTransactionSingleTBL.OpenVoucherPCNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TransactionsTBLRow
        Inherits Global.System.Data.DataRow
        
        Private tableTransactionsTBL As TransactionsTBLDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTransactionsTBL = CType(Me.Table,TransactionsTBLDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MID() As Integer
            Get
                Return CType(Me(Me.tableTransactionsTBL.MIDColumn),Integer)
            End Get
            Set
                Me(Me.tableTransactionsTBL.MIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MVoucherName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MVoucherNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MVoucherName' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MVoucherNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MVoucherType() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MVoucherTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MVoucherType' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MVoucherTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MInvNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MInvNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MInvNo' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MInvNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MParty() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MPartyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MParty' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MPartyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MTaxNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MTaxNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTaxNo' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MTaxNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MReference() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MReference' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MDate' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MTime() As System.TimeSpan
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MTimeColumn),Global.System.TimeSpan)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTime' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MPriceList() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MPriceListColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MPriceList' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MPriceListColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MEmployee() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MEmployeeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MEmployee' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MEmployeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MMop() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MMopColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MMop' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MMopColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MUser() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MUser' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MBranch() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MBranchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MBranch' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MBranchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSlNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MSlNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSlNo' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MSlNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MItemName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MItemNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MItemName' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MItemNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MItemNameOthLang() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MItemNameOthLangColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MItemNameOthLang' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MItemNameOthLangColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MItemCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MItemCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MItemCode' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MItemCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MBarcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MBarcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MBarcode' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MBarcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MModeOfItem() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MModeOfItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MModeOfItem' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MModeOfItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MUnit' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MCategory() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MCategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MCategory' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MManufacturer() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MManufacturerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MManufacturer' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MManufacturerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MRack() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MRackColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MRack' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MRackColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MBatchCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MBatchCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MBatchCode' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MBatchCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MBatchPackingDt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MBatchPackingDtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MBatchPackingDt' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MBatchPackingDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MBatchExpiry() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MBatchExpiryColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MBatchExpiry' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MBatchExpiryColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
