Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SummariseSingleRptDataTable
        Inherits Global.System.Data.TypedTableBase(Of SummariseSingleRptRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SumMOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumMOP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SumMOPCashACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumMOPCashAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SumMOPCashAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumMOPCashAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SumMOPBankACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumMOPBankAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SumMOPBankAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumMOPBankAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SumMOPCreditACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumMOPCreditAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SumMOPCreditAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumMOPCreditAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SumExtraAccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumExtraAccount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SumExtraACDetailsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumExtraACDetails
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SumExtraAccAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumExtraAccAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SumNetMinExtraAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumNetMinExtraAcc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SumNarrationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumNarration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SumImportingStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumImportingStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SumSGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumSGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SumCGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumCGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SumIGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumIGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SumCessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumCess
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SumPartyStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumPartyState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SumStateCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumStateCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SumTransactionTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumTransactionType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SumBusinessTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumBusinessType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SumPrifitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumPrifit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SummariseSingleRptRow
            Get
                Return CType(Me.Rows(index),SummariseSingleRptRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddSummariseSingleRptRow(ByVal row As SummariseSingleRptRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddSummariseSingleRptRow(ByVal SumDate As Date, ByVal SumVoucher As String, ByVal SumVoucherType As String, ByVal SumBranch As String, ByVal SumDestBranch As String, ByVal SumInvNo As Integer, ByVal SumParty As String, ByVal SumTaxNo As String, ByVal SumReference As String, ByVal SumPriceList As String, ByVal SumEmployee As String, ByVal SumUser As String, ByVal SumTotalQty As Decimal, ByVal SumGrandTotal As Decimal, ByVal SumDiscount As Decimal, ByVal SumTaxableAmt As Decimal, ByVal SumNonTaxableAmt As Decimal, ByVal SumTax As Decimal, ByVal SumNetAmount As Decimal, ByVal SumMOP As String, ByVal SumMOPCashAC As String, ByVal SumMOPCashAmt As Decimal, ByVal SumMOPBankAC As String, ByVal SumMOPBankAmt As Decimal, ByVal SumMOPCreditAC As String, ByVal SumMOPCreditAmt As Decimal, ByVal SumExtraAccount As Decimal, ByVal SumExtraACDetails As String, ByVal SumExtraAccAmt As Decimal, ByVal SumNetMinExtraAcc As Decimal, ByVal SumNarration As String, ByVal SumImportingStatus As String, ByVal SumSGST As Decimal, ByVal SumCGST As Decimal, ByVal SumIGST As Decimal, ByVal SumCess As Decimal, ByVal SumPartyState As String, ByVal SumStateCode As String, ByVal SumTransactionType As String, ByVal SumBusinessType As String, ByVal SumPrifit As Decimal) As SummariseSingleRptRow
            Dim rowSummariseSingleRptRow As SummariseSingleRptRow = CType(Me.NewRow,SummariseSingleRptRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, SumDate, SumVoucher, SumVoucherType, SumBranch, SumDestBranch, SumInvNo, SumParty, SumTaxNo, SumReference, SumPriceList, SumEmployee, SumUser, SumTotalQty, SumGrandTotal, SumDiscount, SumTaxableAmt, SumNonTaxableAmt, SumTax, SumNetAmount, SumMOP, SumMOPCashAC, SumMOPCashAmt, SumMOPBankAC, SumMOPBankAmt, SumMOPCreditAC, SumMOPCreditAmt, SumExtraAccount, SumExtraACDetails, SumExtraAccAmt, SumNetMinExtraAcc, SumNarration, SumImportingStatus, SumSGST, SumCGST, SumIGST, SumCess, SumPartyState, SumStateCode, SumTransactionType, SumBusinessType, SumPrifit}
            rowSummariseSingleRptRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSummariseSingleRptRow)
            Return rowSummariseSingleRptRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindBySMSRID(ByVal SMSRID As Integer) As SummariseSingleRptRow
            Return CType(Me.Rows.Find(New Object() {SMSRID}),SummariseSingleRptRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SummariseSingleRptDataTable = CType(MyBase.Clone,SummariseSingleRptDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SummariseSingleRptDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSMSRID = MyBase.Columns("SMSRID")
            Me.columnSumDate = MyBase.Columns("SumDate")
            Me.columnSumVoucher = MyBase.Columns("SumVoucher")
            Me.columnSumVoucherType = MyBase.Columns("SumVoucherType")
            Me.columnSumBranch = MyBase.Columns("SumBranch")
            Me.columnSumDestBranch = MyBase.Columns("SumDestBranch")
            Me.columnSumInvNo = MyBase.Columns("SumInvNo")
            Me.columnSumParty = MyBase.Columns("SumParty")
            Me.columnSumTaxNo = MyBase.Columns("SumTaxNo")
            Me.columnSumReference = MyBase.Columns("SumReference")
            Me.columnSumPriceList = MyBase.Columns("SumPriceList")
            Me.columnSumEmployee = MyBase.Columns("SumEmployee")
            Me.columnSumUser = MyBase.Columns("SumUser")
            Me.columnSumTotalQty = MyBase.Columns("SumTotalQty")
            Me.columnSumGrandTotal = MyBase.Columns("SumGrandTotal")
            Me.columnSumDiscount = MyBase.Columns("SumDiscount")
            Me.columnSumTaxableAmt = MyBase.Columns("SumTaxableAmt")
            Me.columnSumNonTaxableAmt = MyBase.Columns("SumNonTaxableAmt")
            Me.columnSumTax = MyBase.Columns("SumTax")
            Me.columnSumNetAmount = MyBase.Columns("SumNetAmount")
            Me.columnSumMOP = MyBase.Columns("SumMOP")
            Me.columnSumMOPCashAC = MyBase.Columns("SumMOPCashAC")
            Me.columnSumMOPCashAmt = MyBase.Columns("SumMOPCashAmt")
            Me.columnSumMOPBankAC = MyBase.Columns("SumMOPBankAC")
            Me.columnSumMOPBankAmt = MyBase.Columns("SumMOPBankAmt")
            Me.columnSumMOPCreditAC = MyBase.Columns("SumMOPCreditAC")
            Me.columnSumMOPCreditAmt = MyBase.Columns("SumMOPCreditAmt")
            Me.columnSumExtraAccount = MyBase.Columns("SumExtraAccount")
            Me.columnSumExtraACDetails = MyBase.Columns("SumExtraACDetails")
            Me.columnSumExtraAccAmt = MyBase.Columns("SumExtraAccAmt")
            Me.columnSumNetMinExtraAcc = MyBase.Columns("SumNetMinExtraAcc")
            Me.columnSumNarration = MyBase.Columns("SumNarration")
            Me.columnSumImportingStatus = MyBase.Columns("SumImportingStatus")
            Me.columnSumSGST = MyBase.Columns("SumSGST")
            Me.columnSumCGST = MyBase.Columns("SumCGST")
            Me.columnSumIGST = MyBase.Columns("SumIGST")
            Me.columnSumCess = MyBase.Columns("SumCess")
            Me.columnSumPartyState = MyBase.Columns("SumPartyState")
            Me.columnSumStateCode = MyBase.Columns("SumStateCode")
            Me.columnSumTransactionType = MyBase.Columns("SumTransactionType")
            Me.columnSumBusinessType = MyBase.Columns("SumBusinessType")
            Me.columnSumPrifit = MyBase.Columns("SumPrifit")
        End Sub
        
    End Class
    
End Class
