Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TransactioRpdWidthDataTable
        Inherits Global.System.Data.TypedTableBase(Of TransactioRpdWidthRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSTotQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSTotQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSGrandTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSGrandTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSDiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSTaxableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSTaxable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSNetAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSNetAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSProfitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSProfit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSMOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSMOP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSMOPCashACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSMOPCashAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSMOPCashAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSMOPCashAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSMOPBankAcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSMOPBankAc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSMOPBankAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSMOPBankAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSMOPCreditAcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSMOPCreditAc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSMOPCreditAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSMOPCreditAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSExtraAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSExtraAcc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSExtraAccDetailsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSExtraAccDetails
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSExtraAccAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSExtraAccAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSNarrationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSNarration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSNetMinExtraAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSNetMinExtraAcc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSDestBranchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSDestBranch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSImportingStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSImportingStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"), _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TransactioRpdWidthRow
            Get
                Return CType(Me.Rows(index),TransactioRpdWidthRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddTransactioRpdWidthRow(ByVal row As TransactioRpdWidthRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddTransactioRpdWidthRow( _
                    ByVal ComonVcName As String,  _
                    ByVal MDate As String,  _
                    ByVal MBranch As String,  _
                    ByVal MVoucher As String,  _
                    ByVal MVoucherType As String,  _
                    ByVal MInvNo As String,  _
                    ByVal MParty As String,  _
                    ByVal MTaxNo As String,  _
                    ByVal MRef As String,  _
                    ByVal MPriceList As String,  _
                    ByVal MEmployee As String,  _
                    ByVal MMop As String,  _
                    ByVal MUser As String,  _
                    ByVal MItem As String,  _
                    ByVal MItemOthLang As String,  _
                    ByVal MItemCode As String,  _
                    ByVal MBarcode As String,  _
                    ByVal MModeofitem As String,  _
                    ByVal MUnit As String,  _
                    ByVal MCategory As String,  _
                    ByVal MManufacturer As String,  _
                    ByVal MRack As String,  _
                    ByVal MBatchCode As String,  _
                    ByVal MExpDate As String,  _
                    ByVal MTaxClass As String,  _
                    ByVal MTaxPer As String,  _
                    ByVal MQty As String,  _
                    ByVal MRate As String,  _
                    ByVal MDiscPerPerQty As String,  _
                    ByVal MDiscAmtPerItem As String,  _
                    ByVal MTaxableRatePerItem As String,  _
                    ByVal MTaxRatePerItem As String,  _
                    ByVal MTaxableRateWithTax As String,  _
                    ByVal MGrandTotal As String,  _
                    ByVal MDiscTotal As String,  _
                    ByVal MTaxableTotal As String,  _
                    ByVal MTaxTotal As String,  _
                    ByVal MNetTotal As String,  _
                    ByVal MCostRate As String,  _
                    ByVal MProfitPerQty As String,  _
                    ByVal MProfitTotal As String,  _
                    ByVal MLineDescription As String,  _
                    ByVal MImportStatus As String,  _
                    ByVal MSDate As String,  _
                    ByVal MSVC As String,  _
                    ByVal MSType As String,  _
                    ByVal MSBranch As String,  _
                    ByVal MSInvNo As String,  _
                    ByVal MSParty As String,  _
                    ByVal MSTaxNo As String,  _
                    ByVal MSRef As String,  _
                    ByVal MSPriceList As String,  _
                    ByVal MSEmployee As String,  _
                    ByVal MSUser As String,  _
                    ByVal MSTotQty As String,  _
                    ByVal MSGrandTotal As String,  _
                    ByVal MSDiscount As String,  _
                    ByVal MSTaxable As String,  _
                    ByVal MSTax As String,  _
                    ByVal MSNetAmt As String,  _
                    ByVal MSProfit As String,  _
                    ByVal MSMOP As String,  _
                    ByVal MSMOPCashAC As String,  _
                    ByVal MSMOPCashAmt As String,  _
                    ByVal MSMOPBankAc As String,  _
                    ByVal MSMOPBankAmt As String,  _
                    ByVal MSMOPCreditAc As String,  _
                    ByVal MSMOPCreditAmt As String,  _
                    ByVal MSExtraAcc As String,  _
                    ByVal MSExtraAccDetails As String,  _
                    ByVal MSExtraAccAmt As String,  _
                    ByVal MSNarration As String,  _
                    ByVal MSNetMinExtraAcc As String,  _
                    ByVal MSDestBranch As String,  _
                    ByVal MSImportingStatus As String) As TransactioRpdWidthRow
            Dim rowTransactioRpdWidthRow As TransactioRpdWidthRow = CType(Me.NewRow,TransactioRpdWidthRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ComonVcName, MDate, MBranch, MVoucher, MVoucherType, MInvNo, MParty, MTaxNo, MRef, MPriceList, MEmployee, MMop, MUser, MItem, MItemOthLang, MItemCode, MBarcode, MModeofitem, MUnit, MCategory, MManufacturer, MRack, MBatchCode, MExpDate, MTaxClass, MTaxPer, MQty, MRate, MDiscPerPerQty, MDiscAmtPerItem, MTaxableRatePerItem, MTaxRatePerItem, MTaxableRateWithTax, MGrandTotal, MDiscTotal, MTaxableTotal, MTaxTotal, MNetTotal, MCostRate, MProfitPerQty, MProfitTotal, MLineDescription, MImportStatus, MSDate, MSVC, MSType, MSBranch, MSInvNo, MSParty, MSTaxNo, MSRef, MSPriceList, MSEmployee, MSUser, MSTotQty, MSGrandTotal, MSDiscount, MSTaxable, MSTax, MSNetAmt, MSProfit, MSMOP, MSMOPCashAC, MSMOPCashAmt, MSMOPBankAc, MSMOPBankAmt, MSMOPCreditAc, MSMOPCreditAmt, MSExtraAcc, MSExtraAccDetails, MSExtraAccAmt, MSNarration, MSNetMinExtraAcc, MSDestBranch, MSImportingStatus}
            rowTransactioRpdWidthRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTransactioRpdWidthRow)
            Return rowTransactioRpdWidthRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As TransactioRpdWidthRow
            Return CType(Me.Rows.Find(New Object() {ID}),TransactioRpdWidthRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TransactioRpdWidthDataTable = CType(MyBase.Clone,TransactioRpdWidthDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TransactioRpdWidthDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnComonVcName = MyBase.Columns("ComonVcName")
            Me.columnMDate = MyBase.Columns("MDate")
            Me.columnMBranch = MyBase.Columns("MBranch")
            Me.columnMVoucher = MyBase.Columns("MVoucher")
            Me.columnMVoucherType = MyBase.Columns("MVoucherType")
            Me.columnMInvNo = MyBase.Columns("MInvNo")
            Me.columnMParty = MyBase.Columns("MParty")
            Me.columnMTaxNo = MyBase.Columns("MTaxNo")
            Me.columnMRef = MyBase.Columns("MRef")
            Me.columnMPriceList = MyBase.Columns("MPriceList")
            Me.columnMEmployee = MyBase.Columns("MEmployee")
            Me.columnMMop = MyBase.Columns("MMop")
            Me.columnMUser = MyBase.Columns("MUser")
            Me.columnMItem = MyBase.Columns("MItem")
            Me.columnMItemOthLang = MyBase.Columns("MItemOthLang")
            Me.columnMItemCode = MyBase.Columns("MItemCode")
            Me.columnMBarcode = MyBase.Columns("MBarcode")
            Me.columnMModeofitem = MyBase.Columns("MModeofitem")
            Me.columnMUnit = MyBase.Columns("MUnit")
            Me.columnMCategory = MyBase.Columns("MCategory")
            Me.columnMManufacturer = MyBase.Columns("MManufacturer")
            Me.columnMRack = MyBase.Columns("MRack")
            Me.columnMBatchCode = MyBase.Columns("MBatchCode")
            Me.columnMExpDate = MyBase.Columns("MExpDate")
            Me.columnMTaxClass = MyBase.Columns("MTaxClass")
            Me.columnMTaxPer = MyBase.Columns("MTaxPer")
            Me.columnMQty = MyBase.Columns("MQty")
            Me.columnMRate = MyBase.Columns("MRate")
            Me.columnMDiscPerPerQty = MyBase.Columns("MDiscPerPerQty")
            Me.columnMDiscAmtPerItem = MyBase.Columns("MDiscAmtPerItem")
            Me.columnMTaxableRatePerItem = MyBase.Columns("MTaxableRatePerItem")
            Me.columnMTaxRatePerItem = MyBase.Columns("MTaxRatePerItem")
            Me.columnMTaxableRateWithTax = MyBase.Columns("MTaxableRateWithTax")
            Me.columnMGrandTotal = MyBase.Columns("MGrandTotal")
            Me.columnMDiscTotal = MyBase.Columns("MDiscTotal")
            Me.columnMTaxableTotal = MyBase.Columns("MTaxableTotal")
            Me.columnMTaxTotal = MyBase.Columns("MTaxTotal")
            Me.columnMNetTotal = MyBase.Columns("MNetTotal")
            Me.columnMCostRate = MyBase.Columns("MCostRate")
            Me.columnMProfitPerQty = MyBase.Columns("MProfitPerQty")
            Me.columnMProfitTotal = MyBase.Columns("MProfitTotal")
            Me.columnMLineDescription = MyBase.Columns("MLineDescription")
            Me.columnMImportStatus = MyBase.Columns("MImportStatus")
            Me.columnMSDate = MyBase.Columns("MSDate")
            Me.columnMSVC = MyBase.Columns("MSVC")
            Me.columnMSType = MyBase.Columns("MSType")
            Me.columnMSBranch = MyBase.Columns("MSBranch")
            Me.columnMSInvNo = MyBase.Columns("MSInvNo")
            Me.columnMSParty = MyBase.Columns("MSParty")
            Me.columnMSTaxNo = MyBase.Columns("MSTaxNo")
            Me.columnMSRef = MyBase.Columns("MSRef")
            Me.columnMSPriceList = MyBase.Columns("MSPriceList")
            Me.columnMSEmployee = MyBase.Columns("MSEmployee")
            Me.columnMSUser = MyBase.Columns("MSUser")
            Me.columnMSTotQty = MyBase.Columns("MSTotQty")
            Me.columnMSGrandTotal = MyBase.Columns("MSGrandTotal")
            Me.columnMSDiscount = MyBase.Columns("MSDiscount")
            Me.columnMSTaxable = MyBase.Columns("MSTaxable")
            Me.columnMSTax = MyBase.Columns("MSTax")
            Me.columnMSNetAmt = MyBase.Columns("MSNetAmt")
            Me.columnMSProfit = MyBase.Columns("MSProfit")
            Me.columnMSMOP = MyBase.Columns("MSMOP")
            Me.columnMSMOPCashAC = MyBase.Columns("MSMOPCashAC")
            Me.columnMSMOPCashAmt = MyBase.Columns("MSMOPCashAmt")
            Me.columnMSMOPBankAc = MyBase.Columns("MSMOPBankAc")
            Me.columnMSMOPBankAmt = MyBase.Columns("MSMOPBankAmt")
            Me.columnMSMOPCreditAc = MyBase.Columns("MSMOPCreditAc")
            Me.columnMSMOPCreditAmt = MyBase.Columns("MSMOPCreditAmt")
            Me.columnMSExtraAcc = MyBase.Columns("MSExtraAcc")
            Me.columnMSExtraAccDetails = MyBase.Columns("MSExtraAccDetails")
            Me.columnMSExtraAccAmt = MyBase.Columns("MSExtraAccAmt")
            Me.columnMSNarration = MyBase.Columns("MSNarration")
            Me.columnMSNetMinExtraAcc = MyBase.Columns("MSNetMinExtraAcc")
            Me.columnMSDestBranch = MyBase.Columns("MSDestBranch")
            Me.columnMSImportingStatus = MyBase.Columns("MSImportingStatus")
        End Sub
        
    End Class
    
End Class
