Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SummarisedTraItmRptDataTable
        Inherits Global.System.Data.TypedTableBase(Of SummarisedTraItmRptRow)
        
        Private columnSMTID As Global.System.Data.DataColumn
        
        Private columnSummDate As Global.System.Data.DataColumn
        
        Private columnSummBranch As Global.System.Data.DataColumn
        
        Private columnSummVoucher As Global.System.Data.DataColumn
        
        Private columnSummVoucherType As Global.System.Data.DataColumn
        
        Private columnSummInvNo As Global.System.Data.DataColumn
        
        Private columnSummParty As Global.System.Data.DataColumn
        
        Private columnSummTaxNo As Global.System.Data.DataColumn
        
        Private columnSummReference As Global.System.Data.DataColumn
        
        Private columnSummPriceList As Global.System.Data.DataColumn
        
        Private columnSummEmployee As Global.System.Data.DataColumn
        
        Private columnSummMOP As Global.System.Data.DataColumn
        
        Private columnSummUser As Global.System.Data.DataColumn
        
        Private columnSummItemName As Global.System.Data.DataColumn
        
        Private columnSummItemOthLang As Global.System.Data.DataColumn
        
        Private columnSummItemCode As Global.System.Data.DataColumn
        
        Private columnSummBarcode As Global.System.Data.DataColumn
        
        Private columnSummModeOfItem As Global.System.Data.DataColumn
        
        Private columnSummUnit As Global.System.Data.DataColumn
        
        Private columnSummCategory As Global.System.Data.DataColumn
        
        Private columnSummManufacturer As Global.System.Data.DataColumn
        
        Private columnSummRack As Global.System.Data.DataColumn
        
        Private columnSummSection As Global.System.Data.DataColumn
        
        Private columnSummSummCountryOfOrigin As Global.System.Data.DataColumn
        
        Private columnSummBatchCode As Global.System.Data.DataColumn
        
        Private columnSummExpiryDate As Global.System.Data.DataColumn
        
        Private columnSummTaxClass As Global.System.Data.DataColumn
        
        Private columnSummTaxPer As Global.System.Data.DataColumn
        
        Private columnSummQty As Global.System.Data.DataColumn
        
        Private columnSummRate As Global.System.Data.DataColumn
        
        Private columnSummDiscountPerPerItem As Global.System.Data.DataColumn
        
        Private columnSummDiscountAmtPerItem As Global.System.Data.DataColumn
        
        Private columnSummTaxableRatePerItem As Global.System.Data.DataColumn
        
        Private columnSummTaxRatePerItem As Global.System.Data.DataColumn
        
        Private columnSummTaxableRateWithTax As Global.System.Data.DataColumn
        
        Private columnSummSGSTPer As Global.System.Data.DataColumn
        
        Private columnSummSGSTAmt As Global.System.Data.DataColumn
        
        Private columnSummCGSTPer As Global.System.Data.DataColumn
        
        Private columnSummCGSTAmt As Global.System.Data.DataColumn
        
        Private columnSummIGSTPer As Global.System.Data.DataColumn
        
        Private columnSummIGSTAmt As Global.System.Data.DataColumn
        
        Private columnSummCessPer As Global.System.Data.DataColumn
        
        Private columnSummCessAmt As Global.System.Data.DataColumn
        
        Private columnSummGrandTotal As Global.System.Data.DataColumn
        
        Private columnSummDiscountTotal As Global.System.Data.DataColumn
        
        Private columnSummTaxableTotal As Global.System.Data.DataColumn
        
        Private columnSummTaxTotal As Global.System.Data.DataColumn
        
        Private columnSummNetTotal As Global.System.Data.DataColumn
        
        Private columnSummLineDescription As Global.System.Data.DataColumn
        
        Private columnSummImportingStatus As Global.System.Data.DataColumn
        
        Private columnSummCostRate As Global.System.Data.DataColumn
        
        Private columnSummProfitPerqty As Global.System.Data.DataColumn
        
        Private columnSummProfitTotal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SummRackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSummRack
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SummSectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSummSection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SummSummCountryOfOriginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSummSummCountryOfOrigin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SummBatchCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSummBatchCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SummExpiryDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSummExpiryDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SummTaxClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSummTaxClass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SummTaxPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSummTaxPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SummQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSummQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SummRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSummRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SummDiscountPerPerItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSummDiscountPerPerItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SummDiscountAmtPerItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSummDiscountAmtPerItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SummTaxableRatePerItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSummTaxableRatePerItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SummTaxRatePerItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSummTaxRatePerItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SummTaxableRateWithTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSummTaxableRateWithTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SummSGSTPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSummSGSTPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SummSGSTAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSummSGSTAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SummCGSTPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSummCGSTPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SummCGSTAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSummCGSTAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SummIGSTPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSummIGSTPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SummIGSTAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSummIGSTAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SummCessPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSummCessPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SummCessAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSummCessAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SummGrandTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSummGrandTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SummDiscountTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSummDiscountTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SummTaxableTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSummTaxableTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SummTaxTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSummTaxTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SummNetTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSummNetTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SummLineDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSummLineDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SummImportingStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSummImportingStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SummCostRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSummCostRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SummProfitPerqtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSummProfitPerqty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SummProfitTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSummProfitTotal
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SummarisedTraItmRptRow
            Get
                Return CType(Me.Rows(index),SummarisedTraItmRptRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event SummarisedTraItmRptRowChanging As SummarisedTraItmRptRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event SummarisedTraItmRptRowChanged As SummarisedTraItmRptRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event SummarisedTraItmRptRowDeleting As SummarisedTraItmRptRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event SummarisedTraItmRptRowDeleted As SummarisedTraItmRptRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddSummarisedTraItmRptRow(ByVal row As SummarisedTraItmRptRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddSummarisedTraItmRptRow(ByVal SummDate As Date, ByVal SummBranch As String, ByVal SummVoucher As String, ByVal SummVoucherType As String, ByVal SummInvNo As Integer, ByVal SummParty As String, ByVal SummTaxNo As String, ByVal SummReference As String, ByVal SummPriceList As String, ByVal SummEmployee As String, ByVal SummMOP As String, ByVal SummUser As String, ByVal SummItemName As String, ByVal SummItemOthLang As String, ByVal SummItemCode As String, ByVal SummBarcode As String, ByVal SummModeOfItem As String, ByVal SummUnit As String, ByVal SummCategory As String, ByVal SummManufacturer As String, ByVal SummRack As String, ByVal SummSection As String, ByVal SummSummCountryOfOrigin As String, ByVal SummBatchCode As String, ByVal SummExpiryDate As Date, ByVal SummTaxClass As String, ByVal SummTaxPer As Decimal, ByVal SummQty As Decimal, ByVal SummRate As Decimal, ByVal SummDiscountPerPerItem As Decimal, ByVal SummDiscountAmtPerItem As Decimal, ByVal SummTaxableRatePerItem As Decimal, ByVal SummTaxRatePerItem As Decimal, ByVal SummTaxableRateWithTax As Decimal, ByVal SummSGSTPer As Decimal, ByVal SummSGSTAmt As Decimal, ByVal SummCGSTPer As Decimal, ByVal SummCGSTAmt As Decimal, ByVal SummIGSTPer As Decimal, ByVal SummIGSTAmt As Decimal, ByVal SummCessPer As Decimal, ByVal SummCessAmt As Decimal, ByVal SummGrandTotal As Decimal, ByVal SummDiscountTotal As Decimal, ByVal SummTaxableTotal As Decimal, ByVal SummTaxTotal As Decimal, ByVal SummNetTotal As Decimal, ByVal SummLineDescription As String, ByVal SummImportingStatus As String, ByVal SummCostRate As Decimal, ByVal SummProfitPerqty As Decimal, ByVal SummProfitTotal As Decimal) As SummarisedTraItmRptRow
            Dim rowSummarisedTraItmRptRow As SummarisedTraItmRptRow = CType(Me.NewRow,SummarisedTraItmRptRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, SummDate, SummBranch, SummVoucher, SummVoucherType, SummInvNo, SummParty, SummTaxNo, SummReference, SummPriceList, SummEmployee, SummMOP, SummUser, SummItemName, SummItemOthLang, SummItemCode, SummBarcode, SummModeOfItem, SummUnit, SummCategory, SummManufacturer, SummRack, SummSection, SummSummCountryOfOrigin, SummBatchCode, SummExpiryDate, SummTaxClass, SummTaxPer, SummQty, SummRate, SummDiscountPerPerItem, SummDiscountAmtPerItem, SummTaxableRatePerItem, SummTaxRatePerItem, SummTaxableRateWithTax, SummSGSTPer, SummSGSTAmt, SummCGSTPer, SummCGSTAmt, SummIGSTPer, SummIGSTAmt, SummCessPer, SummCessAmt, SummGrandTotal, SummDiscountTotal, SummTaxableTotal, SummTaxTotal, SummNetTotal, SummLineDescription, SummImportingStatus, SummCostRate, SummProfitPerqty, SummProfitTotal}
            rowSummarisedTraItmRptRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSummarisedTraItmRptRow)
            Return rowSummarisedTraItmRptRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindBySMTID(ByVal SMTID As Integer) As SummarisedTraItmRptRow
            Return CType(Me.Rows.Find(New Object() {SMTID}),SummarisedTraItmRptRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SummarisedTraItmRptDataTable = CType(MyBase.Clone,SummarisedTraItmRptDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SummarisedTraItmRptDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSMTID = MyBase.Columns("SMTID")
            Me.columnSummDate = MyBase.Columns("SummDate")
            Me.columnSummBranch = MyBase.Columns("SummBranch")
            Me.columnSummVoucher = MyBase.Columns("SummVoucher")
            Me.columnSummVoucherType = MyBase.Columns("SummVoucherType")
            Me.columnSummInvNo = MyBase.Columns("SummInvNo")
            Me.columnSummParty = MyBase.Columns("SummParty")
            Me.columnSummTaxNo = MyBase.Columns("SummTaxNo")
            Me.columnSummReference = MyBase.Columns("SummReference")
            Me.columnSummPriceList = MyBase.Columns("SummPriceList")
            Me.columnSummEmployee = MyBase.Columns("SummEmployee")
            Me.columnSummMOP = MyBase.Columns("SummMOP")
            Me.columnSummUser = MyBase.Columns("SummUser")
            Me.columnSummItemName = MyBase.Columns("SummItemName")
            Me.columnSummItemOthLang = MyBase.Columns("SummItemOthLang")
            Me.columnSummItemCode = MyBase.Columns("SummItemCode")
            Me.columnSummBarcode = MyBase.Columns("SummBarcode")
            Me.columnSummModeOfItem = MyBase.Columns("SummModeOfItem")
            Me.columnSummUnit = MyBase.Columns("SummUnit")
            Me.columnSummCategory = MyBase.Columns("SummCategory")
            Me.columnSummManufacturer = MyBase.Columns("SummManufacturer")
            Me.columnSummRack = MyBase.Columns("SummRack")
            Me.columnSummSection = MyBase.Columns("SummSection")
            Me.columnSummSummCountryOfOrigin = MyBase.Columns("SummSummCountryOfOrigin")
            Me.columnSummBatchCode = MyBase.Columns("SummBatchCode")
            Me.columnSummExpiryDate = MyBase.Columns("SummExpiryDate")
            Me.columnSummTaxClass = MyBase.Columns("SummTaxClass")
            Me.columnSummTaxPer = MyBase.Columns("SummTaxPer")
            Me.columnSummQty = MyBase.Columns("SummQty")
            Me.columnSummRate = MyBase.Columns("SummRate")
            Me.columnSummDiscountPerPerItem = MyBase.Columns("SummDiscountPerPerItem")
            Me.columnSummDiscountAmtPerItem = MyBase.Columns("SummDiscountAmtPerItem")
            Me.columnSummTaxableRatePerItem = MyBase.Columns("SummTaxableRatePerItem")
            Me.columnSummTaxRatePerItem = MyBase.Columns("SummTaxRatePerItem")
            Me.columnSummTaxableRateWithTax = MyBase.Columns("SummTaxableRateWithTax")
            Me.columnSummSGSTPer = MyBase.Columns("SummSGSTPer")
            Me.columnSummSGSTAmt = MyBase.Columns("SummSGSTAmt")
            Me.columnSummCGSTPer = MyBase.Columns("SummCGSTPer")
            Me.columnSummCGSTAmt = MyBase.Columns("SummCGSTAmt")
            Me.columnSummIGSTPer = MyBase.Columns("SummIGSTPer")
            Me.columnSummIGSTAmt = MyBase.Columns("SummIGSTAmt")
            Me.columnSummCessPer = MyBase.Columns("SummCessPer")
            Me.columnSummCessAmt = MyBase.Columns("SummCessAmt")
            Me.columnSummGrandTotal = MyBase.Columns("SummGrandTotal")
            Me.columnSummDiscountTotal = MyBase.Columns("SummDiscountTotal")
            Me.columnSummTaxableTotal = MyBase.Columns("SummTaxableTotal")
            Me.columnSummTaxTotal = MyBase.Columns("SummTaxTotal")
            Me.columnSummNetTotal = MyBase.Columns("SummNetTotal")
            Me.columnSummLineDescription = MyBase.Columns("SummLineDescription")
            Me.columnSummImportingStatus = MyBase.Columns("SummImportingStatus")
            Me.columnSummCostRate = MyBase.Columns("SummCostRate")
            Me.columnSummProfitPerqty = MyBase.Columns("SummProfitPerqty")
            Me.columnSummProfitTotal = MyBase.Columns("SummProfitTotal")
        End Sub
        
    End Class
    
End Class
