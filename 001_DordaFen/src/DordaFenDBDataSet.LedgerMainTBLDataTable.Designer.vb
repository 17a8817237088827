Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LedgerMainTBLDataTable
        Inherits Global.System.Data.TypedTableBase(Of LedgerMainTBLRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedVoucherNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedVoucherName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedVoucherTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedVoucherType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedBranchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedBranch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedVoucherNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedVoucherNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedSNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedSNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedLedgerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedLedgerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedDrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedDr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedCrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedCr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedBalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedBalance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedNarrationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedNarration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedInwordsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedInwords
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedGroup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedUnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedUnder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedSettledAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedSettledAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedBalanceAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedBalanceAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedBankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedBank
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedChqNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedChqNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedChqDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedChqDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedReconDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedReconDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedReconStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedReconStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedReconDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedReconDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedIdendifyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedIdendify
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property Ledger2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedger2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SettledVoucherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettledVoucher
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SettledVoucherNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettledVoucherNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedEmployeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedEmployee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedOverdueDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedOverdueDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedDueDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedDueDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SourceBranchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSourceBranch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property DestinationBranchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDestinationBranch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ProjectOrWIPRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectOrWIPRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LedgerMainTBLRow
            Get
                Return CType(Me.Rows(index),LedgerMainTBLRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddLedgerMainTBLRow(ByVal row As LedgerMainTBLRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddLedgerMainTBLRow( _
                    ByVal LedVoucherName As String,  _
                    ByVal LedVoucherType As String,  _
                    ByVal LedBranch As String,  _
                    ByVal LedDate As Date,  _
                    ByVal LedVoucherNumber As Integer,  _
                    ByVal LedSNo As Integer,  _
                    ByVal LedLedgerName As String,  _
                    ByVal LedDr As Decimal,  _
                    ByVal LedCr As Decimal,  _
                    ByVal LedBalance As Decimal,  _
                    ByVal LedNarration As String,  _
                    ByVal LedInwords As String,  _
                    ByVal LedGroup As String,  _
                    ByVal LedUnder As String,  _
                    ByVal LedSettledAmt As Decimal,  _
                    ByVal LedBalanceAmt As Decimal,  _
                    ByVal LedStatus As String,  _
                    ByVal LedUser As String,  _
                    ByVal LedBank As String,  _
                    ByVal LedChqNo As String,  _
                    ByVal LedChqDate As Date,  _
                    ByVal LedReconDate As Date,  _
                    ByVal LedReconStatus As String,  _
                    ByVal LedReconDescription As String,  _
                    ByVal LedIdendify As String,  _
                    ByVal Ledger2 As String,  _
                    ByVal SettledVoucher As String,  _
                    ByVal SettledVoucherNo As Integer,  _
                    ByVal LedEmployee As String,  _
                    ByVal LedOverdueDays As Integer,  _
                    ByVal LedDueDate As Date,  _
                    ByVal SourceBranch As String,  _
                    ByVal DestinationBranch As String,  _
                    ByVal ProjectOrWIPRef As String) As LedgerMainTBLRow
            Dim rowLedgerMainTBLRow As LedgerMainTBLRow = CType(Me.NewRow,LedgerMainTBLRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, LedVoucherName, LedVoucherType, LedBranch, LedDate, LedVoucherNumber, LedSNo, LedLedgerName, LedDr, LedCr, LedBalance, LedNarration, LedInwords, LedGroup, LedUnder, LedSettledAmt, LedBalanceAmt, LedStatus, LedUser, LedBank, LedChqNo, LedChqDate, LedReconDate, LedReconStatus, LedReconDescription, LedIdendify, Ledger2, SettledVoucher, SettledVoucherNo, LedEmployee, LedOverdueDays, LedDueDate, SourceBranch, DestinationBranch, ProjectOrWIPRef}
            rowLedgerMainTBLRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLedgerMainTBLRow)
            Return rowLedgerMainTBLRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindByLedID(ByVal LedID As Integer) As LedgerMainTBLRow
            Return CType(Me.Rows.Find(New Object() {LedID}),LedgerMainTBLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LedgerMainTBLDataTable = CType(MyBase.Clone,LedgerMainTBLDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LedgerMainTBLDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLedID = MyBase.Columns("LedID")
            Me.columnLedVoucherName = MyBase.Columns("LedVoucherName")
            Me.columnLedVoucherType = MyBase.Columns("LedVoucherType")
            Me.columnLedBranch = MyBase.Columns("LedBranch")
            Me.columnLedDate = MyBase.Columns("LedDate")
            Me.columnLedVoucherNumber = MyBase.Columns("LedVoucherNumber")
            Me.columnLedSNo = MyBase.Columns("LedSNo")
            Me.columnLedLedgerName = MyBase.Columns("LedLedgerName")
            Me.columnLedDr = MyBase.Columns("LedDr")
            Me.columnLedCr = MyBase.Columns("LedCr")
            Me.columnLedBalance = MyBase.Columns("LedBalance")
            Me.columnLedNarration = MyBase.Columns("LedNarration")
            Me.columnLedInwords = MyBase.Columns("LedInwords")
            Me.columnLedGroup = MyBase.Columns("LedGroup")
            Me.columnLedUnder = MyBase.Columns("LedUnder")
            Me.columnLedSettledAmt = MyBase.Columns("LedSettledAmt")
            Me.columnLedBalanceAmt = MyBase.Columns("LedBalanceAmt")
            Me.columnLedStatus = MyBase.Columns("LedStatus")
            Me.columnLedUser = MyBase.Columns("LedUser")
            Me.columnLedBank = MyBase.Columns("LedBank")
            Me.columnLedChqNo = MyBase.Columns("LedChqNo")
            Me.columnLedChqDate = MyBase.Columns("LedChqDate")
            Me.columnLedReconDate = MyBase.Columns("LedReconDate")
            Me.columnLedReconStatus = MyBase.Columns("LedReconStatus")
            Me.columnLedReconDescription = MyBase.Columns("LedReconDescription")
            Me.columnLedIdendify = MyBase.Columns("LedIdendify")
            Me.columnLedger2 = MyBase.Columns("Ledger2")
            Me.columnSettledVoucher = MyBase.Columns("SettledVoucher")
            Me.columnSettledVoucherNo = MyBase.Columns("SettledVoucherNo")
            Me.columnLedEmployee = MyBase.Columns("LedEmployee")
            Me.columnLedOverdueDays = MyBase.Columns("LedOverdueDays")
            Me.columnLedDueDate = MyBase.Columns("LedDueDate")
            Me.columnSourceBranch = MyBase.Columns("SourceBranch")
            Me.columnDestinationBranch = MyBase.Columns("DestinationBranch")
            Me.columnProjectOrWIPRef = MyBase.Columns("ProjectOrWIPRef")
        End Sub
        
    End Class
    
End Class
