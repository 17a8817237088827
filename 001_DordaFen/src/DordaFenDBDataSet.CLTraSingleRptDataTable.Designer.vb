Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CLTraSingleRptDataTable
        Inherits Global.System.Data.TypedTableBase(Of CLTraSingleRptRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property STaxableAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTaxableAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SNonTaxableAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSNonTaxableAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property STaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SNetAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSNetAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SMOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMOP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SMOPCashACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMOPCashAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SMOPCashAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMOPCashAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SMOPBankACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMOPBankAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SMOPBankAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMOPBankAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SMOPCreditACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMOPCreditAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SMOPCreditAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMOPCreditAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SExtraAccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSExtraAccount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SExtraACDetailsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSExtraACDetails
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SExtraAccAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSExtraAccAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SNetMinExtraAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSNetMinExtraAcc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SNarrationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSNarration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SImportingStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSImportingStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SSGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SCGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSCGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SIGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SCessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSCess
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SPartyStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSPartyState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SStateCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSStateCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property STransactionTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTransactionType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SBusinessTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSBusinessType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SPrifitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSPrifit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iSProfitPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniSProfitPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iSFreeQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniSFreeQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iSFreeAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniSFreeAmt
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CLTraSingleRptRow
            Get
                Return CType(Me.Rows(index),CLTraSingleRptRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddCLTraSingleRptRow(ByVal row As CLTraSingleRptRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddCLTraSingleRptRow( _
                    ByVal SDate As String,  _
                    ByVal SVoucher As String,  _
                    ByVal SVoucherType As String,  _
                    ByVal SBranch As String,  _
                    ByVal SDestBranch As String,  _
                    ByVal SInvNo As String,  _
                    ByVal SParty As String,  _
                    ByVal STaxNo As String,  _
                    ByVal SReference As String,  _
                    ByVal SPriceList As String,  _
                    ByVal SEmployee As String,  _
                    ByVal SUser As String,  _
                    ByVal STotalQty As String,  _
                    ByVal SGrandTotal As String,  _
                    ByVal SDiscount As String,  _
                    ByVal STaxableAmt As String,  _
                    ByVal SNonTaxableAmt As String,  _
                    ByVal STax As String,  _
                    ByVal SNetAmount As String,  _
                    ByVal SMOP As String,  _
                    ByVal SMOPCashAC As String,  _
                    ByVal SMOPCashAmt As String,  _
                    ByVal SMOPBankAC As String,  _
                    ByVal SMOPBankAmt As String,  _
                    ByVal SMOPCreditAC As String,  _
                    ByVal SMOPCreditAmt As String,  _
                    ByVal SExtraAccount As String,  _
                    ByVal SExtraACDetails As String,  _
                    ByVal SExtraAccAmt As String,  _
                    ByVal SNetMinExtraAcc As String,  _
                    ByVal SNarration As String,  _
                    ByVal SImportingStatus As String,  _
                    ByVal SSGST As String,  _
                    ByVal SCGST As String,  _
                    ByVal SIGST As String,  _
                    ByVal SCess As String,  _
                    ByVal SPartyState As String,  _
                    ByVal SStateCode As String,  _
                    ByVal STransactionType As String,  _
                    ByVal SBusinessType As String,  _
                    ByVal SPrifit As String,  _
                    ByVal iSProfitPer As String,  _
                    ByVal iSFreeQty As String,  _
                    ByVal iSFreeAmt As String) As CLTraSingleRptRow
            Dim rowCLTraSingleRptRow As CLTraSingleRptRow = CType(Me.NewRow,CLTraSingleRptRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, SDate, SVoucher, SVoucherType, SBranch, SDestBranch, SInvNo, SParty, STaxNo, SReference, SPriceList, SEmployee, SUser, STotalQty, SGrandTotal, SDiscount, STaxableAmt, SNonTaxableAmt, STax, SNetAmount, SMOP, SMOPCashAC, SMOPCashAmt, SMOPBankAC, SMOPBankAmt, SMOPCreditAC, SMOPCreditAmt, SExtraAccount, SExtraACDetails, SExtraAccAmt, SNetMinExtraAcc, SNarration, SImportingStatus, SSGST, SCGST, SIGST, SCess, SPartyState, SStateCode, STransactionType, SBusinessType, SPrifit, iSProfitPer, iSFreeQty, iSFreeAmt}
            rowCLTraSingleRptRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCLTraSingleRptRow)
            Return rowCLTraSingleRptRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindByCLSRID(ByVal CLSRID As Integer) As CLTraSingleRptRow
            Return CType(Me.Rows.Find(New Object() {CLSRID}),CLTraSingleRptRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CLTraSingleRptDataTable = CType(MyBase.Clone,CLTraSingleRptDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CLTraSingleRptDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCLSRID = MyBase.Columns("CLSRID")
            Me.columnSDate = MyBase.Columns("SDate")
            Me.columnSVoucher = MyBase.Columns("SVoucher")
            Me.columnSVoucherType = MyBase.Columns("SVoucherType")
            Me.columnSBranch = MyBase.Columns("SBranch")
            Me.columnSDestBranch = MyBase.Columns("SDestBranch")
            Me.columnSInvNo = MyBase.Columns("SInvNo")
            Me.columnSParty = MyBase.Columns("SParty")
            Me.columnSTaxNo = MyBase.Columns("STaxNo")
            Me.columnSReference = MyBase.Columns("SReference")
            Me.columnSPriceList = MyBase.Columns("SPriceList")
            Me.columnSEmployee = MyBase.Columns("SEmployee")
            Me.columnSUser = MyBase.Columns("SUser")
            Me.columnSTotalQty = MyBase.Columns("STotalQty")
            Me.columnSGrandTotal = MyBase.Columns("SGrandTotal")
            Me.columnSDiscount = MyBase.Columns("SDiscount")
            Me.columnSTaxableAmt = MyBase.Columns("STaxableAmt")
            Me.columnSNonTaxableAmt = MyBase.Columns("SNonTaxableAmt")
            Me.columnSTax = MyBase.Columns("STax")
            Me.columnSNetAmount = MyBase.Columns("SNetAmount")
            Me.columnSMOP = MyBase.Columns("SMOP")
            Me.columnSMOPCashAC = MyBase.Columns("SMOPCashAC")
            Me.columnSMOPCashAmt = MyBase.Columns("SMOPCashAmt")
            Me.columnSMOPBankAC = MyBase.Columns("SMOPBankAC")
            Me.columnSMOPBankAmt = MyBase.Columns("SMOPBankAmt")
            Me.columnSMOPCreditAC = MyBase.Columns("SMOPCreditAC")
            Me.columnSMOPCreditAmt = MyBase.Columns("SMOPCreditAmt")
            Me.columnSExtraAccount = MyBase.Columns("SExtraAccount")
            Me.columnSExtraACDetails = MyBase.Columns("SExtraACDetails")
            Me.columnSExtraAccAmt = MyBase.Columns("SExtraAccAmt")
            Me.columnSNetMinExtraAcc = MyBase.Columns("SNetMinExtraAcc")
            Me.columnSNarration = MyBase.Columns("SNarration")
            Me.columnSImportingStatus = MyBase.Columns("SImportingStatus")
            Me.columnSSGST = MyBase.Columns("SSGST")
            Me.columnSCGST = MyBase.Columns("SCGST")
            Me.columnSIGST = MyBase.Columns("SIGST")
            Me.columnSCess = MyBase.Columns("SCess")
            Me.columnSPartyState = MyBase.Columns("SPartyState")
            Me.columnSStateCode = MyBase.Columns("SStateCode")
            Me.columnSTransactionType = MyBase.Columns("STransactionType")
            Me.columnSBusinessType = MyBase.Columns("SBusinessType")
            Me.columnSPrifit = MyBase.Columns("SPrifit")
            Me.columniSProfitPer = MyBase.Columns("iSProfitPer")
            Me.columniSFreeQty = MyBase.Columns("iSFreeQty")
            Me.columniSFreeAmt = MyBase.Columns("iSFreeAmt")
        End Sub
        
    End Class
    
End Class
