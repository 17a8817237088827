Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ShiftTenderTblRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsTCountedNull() As Boolean
            Return Me.IsNull(Me.tableShiftTenderTbl.TCountedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetTCountedNull()
            Me(Me.tableShiftTenderTbl.TCountedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsTVariationNull() As Boolean
            Return Me.IsNull(Me.tableShiftTenderTbl.TVariationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetTVariationNull()
            Me(Me.tableShiftTenderTbl.TVariationColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class WIPCategoryHeadRow
        Inherits Global.System.Data.DataRow
        
        Private tableWIPCategoryHead As WIPCategoryHeadDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWIPCategoryHead = CType(Me.Table,WIPCategoryHeadDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WIPCATID() As Integer
            Get
                Return CType(Me(Me.tableWIPCategoryHead.WIPCATIDColumn),Integer)
            End Get
            Set
                Me(Me.tableWIPCategoryHead.WIPCATIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WIPCategory() As String
            Get
                Return CType(Me(Me.tableWIPCategoryHead.WIPCategoryColumn),String)
            End Get
            Set
                Me(Me.tableWIPCategoryHead.WIPCategoryColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class BalanceSheetVerticalTBLRow
        Inherits Global.System.Data.DataRow
        
        Private tableBalanceSheetVerticalTBL As BalanceSheetVerticalTBLDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBalanceSheetVerticalTBL = CType(Me.Table,BalanceSheetVerticalTBLDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BSTBId() As Integer
            Get
                Return CType(Me(Me.tableBalanceSheetVerticalTBL.BSTBIdColumn),Integer)
            End Get
            Set
                Me(Me.tableBalanceSheetVerticalTBL.BSTBIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BSTBDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBalanceSheetVerticalTBL.BSTBDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BSTBDate' in table 'BalanceSheetVerticalTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanceSheetVerticalTBL.BSTBDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BSTBParticulars() As String
            Get
                Try 
                    Return CType(Me(Me.tableBalanceSheetVerticalTBL.BSTBParticularsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BSTBParticulars' in table 'BalanceSheetVerticalTBL' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanceSheetVerticalTBL.BSTBParticularsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BSTBDr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBalanceSheetVerticalTBL.BSTBDrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BSTBDr' in table 'BalanceSheetVerticalTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanceSheetVerticalTBL.BSTBDrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BSTBCr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBalanceSheetVerticalTBL.BSTBCrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BSTBCr' in table 'BalanceSheetVerticalTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanceSheetVerticalTBL.BSTBCrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BSTBTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBalanceSheetVerticalTBL.BSTBTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BSTBTotal' in table 'BalanceSheetVerticalTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanceSheetVerticalTBL.BSTBTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BSLedGroup() As String
            Get
                Try 
                    Return CType(Me(Me.tableBalanceSheetVerticalTBL.BSLedGroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BSLedGroup' in table 'BalanceSheetVerticalTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanceSheetVerticalTBL.BSLedGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BSAccLedgerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableBalanceSheetVerticalTBL.BSAccLedgerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BSAccLedgerName' in table 'BalanceSheetVerticalTBL' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanceSheetVerticalTBL.BSAccLedgerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BSPreviousPeriod() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBalanceSheetVerticalTBL.BSPreviousPeriodColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BSPreviousPeriod' in table 'BalanceSheetVerticalTBL' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanceSheetVerticalTBL.BSPreviousPeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BSCurrentPeriod() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBalanceSheetVerticalTBL.BSCurrentPeriodColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BSCurrentPeriod' in table 'BalanceSheetVerticalTBL' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanceSheetVerticalTBL.BSCurrentPeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsBSTBDateNull() As Boolean
            Return Me.IsNull(Me.tableBalanceSheetVerticalTBL.BSTBDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetBSTBDateNull()
            Me(Me.tableBalanceSheetVerticalTBL.BSTBDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsBSTBParticularsNull() As Boolean
            Return Me.IsNull(Me.tableBalanceSheetVerticalTBL.BSTBParticularsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetBSTBParticularsNull()
            Me(Me.tableBalanceSheetVerticalTBL.BSTBParticularsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsBSTBDrNull() As Boolean
            Return Me.IsNull(Me.tableBalanceSheetVerticalTBL.BSTBDrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetBSTBDrNull()
            Me(Me.tableBalanceSheetVerticalTBL.BSTBDrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsBSTBCrNull() As Boolean
            Return Me.IsNull(Me.tableBalanceSheetVerticalTBL.BSTBCrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetBSTBCrNull()
            Me(Me.tableBalanceSheetVerticalTBL.BSTBCrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsBSTBTotalNull() As Boolean
            Return Me.IsNull(Me.tableBalanceSheetVerticalTBL.BSTBTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetBSTBTotalNull()
            Me(Me.tableBalanceSheetVerticalTBL.BSTBTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsBSLedGroupNull() As Boolean
            Return Me.IsNull(Me.tableBalanceSheetVerticalTBL.BSLedGroupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetBSLedGroupNull()
            Me(Me.tableBalanceSheetVerticalTBL.BSLedGroupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsBSAccLedgerNameNull() As Boolean
            Return Me.IsNull(Me.tableBalanceSheetVerticalTBL.BSAccLedgerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetBSAccLedgerNameNull()
            Me(Me.tableBalanceSheetVerticalTBL.BSAccLedgerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsBSPreviousPeriodNull() As Boolean
            Return Me.IsNull(Me.tableBalanceSheetVerticalTBL.BSPreviousPeriodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetBSPreviousPeriodNull()
            Me(Me.tableBalanceSheetVerticalTBL.BSPreviousPeriodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsBSCurrentPeriodNull() As Boolean
            Return Me.IsNull(Me.tableBalanceSheetVerticalTBL.BSCurrentPeriodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetBSCurrentPeriodNull()
            Me(Me.tableBalanceSheetVerticalTBL.BSCurrentPeriodColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AMCTBLRow
        Inherits Global.System.Data.DataRow
        
        Private tableAMCTBL As AMCTBLDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAMCTBL = CType(Me.Table,AMCTBLDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AMCId() As Integer
            Get
                Return CType(Me(Me.tableAMCTBL.AMCIdColumn),Integer)
            End Get
            Set
                Me(Me.tableAMCTBL.AMCIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AMCClientId() As String
            Get
                Try 
                    Return CType(Me(Me.tableAMCTBL.AMCClientIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AMCClientId' in table 'AMCTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAMCTBL.AMCClientIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AMCPyTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tableAMCTBL.AMCPyTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AMCPyTitle' in table 'AMCTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAMCTBL.AMCPyTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AMCNotificationDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAMCTBL.AMCNotificationDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AMCNotificationDate' in table 'AMCTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAMCTBL.AMCNotificationDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AMCNotificationMessage() As String
            Get
                Try 
                    Return CType(Me(Me.tableAMCTBL.AMCNotificationMessageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AMCNotificationMessage' in table 'AMCTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAMCTBL.AMCNotificationMessageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AMCWarningDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAMCTBL.AMCWarningDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AMCWarningDate' in table 'AMCTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAMCTBL.AMCWarningDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AMCWarningMessage() As String
            Get
                Try 
                    Return CType(Me(Me.tableAMCTBL.AMCWarningMessageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AMCWarningMessage' in table 'AMCTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAMCTBL.AMCWarningMessageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AMCExpiryDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAMCTBL.AMCExpiryDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AMCExpiryDate' in table 'AMCTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAMCTBL.AMCExpiryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AMCExpiryMessage() As String
            Get
                Try 
                    Return CType(Me(Me.tableAMCTBL.AMCExpiryMessageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AMCExpiryMessage' in table 'AMCTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAMCTBL.AMCExpiryMessageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AMCStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableAMCTBL.AMCStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AMCStatus' in table 'AMCTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAMCTBL.AMCStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AMCNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableAMCTBL.AMCNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AMCNotes' in table 'AMCTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAMCTBL.AMCNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AMCAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAMCTBL.AMCAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AMCAmount' in table 'AMCTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAMCTBL.AMCAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsAMCClientIdNull() As Boolean
            Return Me.IsNull(Me.tableAMCTBL.AMCClientIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetAMCClientIdNull()
            Me(Me.tableAMCTBL.AMCClientIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsAMCPyTitleNull() As Boolean
            Return Me.IsNull(Me.tableAMCTBL.AMCPyTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetAMCPyTitleNull()
            Me(Me.tableAMCTBL.AMCPyTitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsAMCNotificationDateNull() As Boolean
            Return Me.IsNull(Me.tableAMCTBL.AMCNotificationDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetAMCNotificationDateNull()
            Me(Me.tableAMCTBL.AMCNotificationDateColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
