Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class VoucherSettingTBLDataTable
        Inherits Global.System.Data.TypedTableBase(Of VoucherSettingTBLRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")> _
        Public ReadOnly Property HoldTransactionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoldTransaction
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")> _
        Public ReadOnly Property WCostPlusTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWCostPlusTax
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")> _
        Public ReadOnly Property ItemwisePrintSelectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemwisePrintSelection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")> _
        Public ReadOnly Property WEmployeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWEmployee
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")> _
        Public ReadOnly Property WLineDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWLineDescription
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")> _
        Public ReadOnly Property SummarizeItemsOnBarcodeScanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSummarizeItemsOnBarcodeScan
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")> _
        Public ReadOnly Property WStockLocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWStockLocation
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")> _
        Public ReadOnly Property WPictureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWPicture
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")> _
        Public ReadOnly Property WLandingCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWLandingCost
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")> _
        Public ReadOnly Property WAverageCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWAverageCost
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")> _
        Public ReadOnly Property WLastCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWLastCost
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")> _
        Public ReadOnly Property CompulsoryEmployeeSelectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompulsoryEmployeeSelect
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")> _
        Public ReadOnly Property WSearchLastPCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWSearchLastPCost
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")> _
        Public ReadOnly Property WSearchAvgCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWSearchAvgCost
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")> _
        Public ReadOnly Property WSearchLandedCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWSearchLandedCost
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As VoucherSettingTBLRow
            Get
                Return CType(Me.Rows(index), VoucherSettingTBLRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")> _
        Public Event VoucherSettingTBLRowChanging As VoucherSettingTBLRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")> _
        Public Event VoucherSettingTBLRowChanged As VoucherSettingTBLRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")> _
        Public Event VoucherSettingTBLRowDeleting As VoucherSettingTBLRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")> _
        Public Event VoucherSettingTBLRowDeleted As VoucherSettingTBLRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")> _
        Public Overloads Sub AddVoucherSettingTBLRow(ByVal row As VoucherSettingTBLRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")> _
        Public Overloads Function AddVoucherSettingTBLRow( _
                    ByVal VoucherType As String, _
                    ByVal VoucherName As String, _
                    ByVal VoucherBranch As String, _
                    ByVal WSno As String, _
                    ByVal WItem As String, _
                    ByVal WDefLang As String, _
                    ByVal WItemCode As String, _
                    ByVal WBarCode As String, _
                    ByVal WMode As String, _
                    ByVal WUnit As String, _
                    ByVal WCategory As String, _
                    ByVal WManufacurer As String, _
                    ByVal WRack As String, _
                    ByVal WBatchCode As String, _
                    ByVal WExpDate As String, _
                    ByVal WTaxClass As String, _
                    ByVal WTaxPer As String, _
                    ByVal WQty As String, _
                    ByVal WRate As String, _
                    ByVal WDiscPerPerQty As String, _
                    ByVal WDiscAmtPerQty As String, _
                    ByVal WTaxablePerQty As String, _
                    ByVal WTaxPerQty As String, _
                    ByVal WWithTaxPerQty As String, _
                    ByVal WSGSTPer As String, _
                    ByVal WSGSTAmt As String, _
                    ByVal WCGSTPer As String, _
                    ByVal WCGSTAmt As String, _
                    ByVal WIGSTPer As String, _
                    ByVal WIGSTAmt As String, _
                    ByVal WCESSPer As String, _
                    ByVal WCESSAmt As String, _
                    ByVal WGrandTotal As String, _
                    ByVal WDiscTotal As String, _
                    ByVal WTaxableTotal As String, _
                    ByVal WTaxTotal As String, _
                    ByVal WNetAmt As String, _
                    ByVal PrintMode As String, _
                    ByVal RestrictRePrint As String, _
                    ByVal BillDiscount As String, _
                    ByVal ItemDiscountPer As String, _
                    ByVal ItemDiscountAmt As String, _
                    ByVal ZeroValueVoucherProcess As String, _
                    ByVal ChaingeVCDateAndTime As String, _
                    ByVal Costing As String, _
                    ByVal SMSAction As String, _
                    ByVal SMSText As String, _
                    ByVal PartySelection As String, _
                    ByVal DefaultItemSearchMode As String, _
                    ByVal EditRate As String, _
                    ByVal ZeroValueItemEntry As String, _
                    ByVal NegativeStockProcess As String, _
                    ByVal DefaultPrintTemplate As String, _
                    ByVal VoucherHead As String, _
                    ByVal VCToHead As String, _
                    ByVal VCNoHead As String, _
                    ByVal Prefix As String, _
                    ByVal Suffix As String, _
                    ByVal LastINVNo As String, _
                    ByVal TandC As String, _
                    ByVal DefPriceList As String, _
                    ByVal DefEmployee As String, _
                    ByVal DefMOP As String, _
                    ByVal WSearchItemName As String, _
                    ByVal WSearchDefLang As String, _
                    ByVal WSearchItemCode As String, _
                    ByVal WSearchBarcode As String, _
                    ByVal WSearchCost As String, _
                    ByVal WSearchRetail As String, _
                    ByVal WSearchWholeSale As String, _
                    ByVal WSearchMRP As String, _
                    ByVal LastVcNoB As String, _
                    ByVal TaxCalcMode As String, _
                    ByVal WItemDescription As String, _
                    ByVal WImportingReference As String, _
                    ByVal WPartyItemReference As String, _
                    ByVal WWarranty As String, _
                    ByVal WCountryOfOrigin As String, _
                    ByVal WCustomize1 As String, _
                    ByVal WCustomize2 As String, _
                    ByVal WCustomize3 As String, _
                    ByVal DefaultStkLocation As String, _
                    ByVal MinMaxPriceVouchers As String, _
                    ByVal SMSSendingMode As String, _
                    ByVal DefTAXCatShortNo As String, _
                    ByVal SMSTemplateID As String, _
                    ByVal WUpdRetailPricePer As String, _
                    ByVal WUpdRetailPriceAmt As String, _
                    ByVal WUpdWholesalePricePer As String, _
                    ByVal WUpdWholesalePriceAmt As String, _
                    ByVal WUpdMRPPer As String, _
                    ByVal WUpdMRPAmt As String, _
                    ByVal VoucherQRcode() As Byte, _
                    ByVal DefaultSearchFocus As String, _
                    ByVal PrintPageSize As String, _
                    ByVal PageSizeTemplate As String, _
                    ByVal PrintWidth As String, _
                    ByVal PrintHeight As String, _
                    ByVal AutoSalesPriceUpdate As String, _
                    ByVal PriceListSelection As String, _
                    ByVal WCostRate As String, _
                    ByVal WFreeQty As String, _
                    ByVal WFreeAmt As String, _
                    ByVal HoldTransaction As String, _
                    ByVal WCostPlusTax As String, _
                    ByVal ItemwisePrintSelection As String, _
                    ByVal WEmployee As String, _
                    ByVal WLineDescription As String, _
                    ByVal SummarizeItemsOnBarcodeScan As String, _
                    ByVal WStockLocation As String, _
                    ByVal WPicture As String, _
                    ByVal WLandingCost As String, _
                    ByVal WAverageCost As String, _
                    ByVal WLastCost As String, _
                    ByVal CompulsoryEmployeeSelect As String, _
                    ByVal WSearchLastPCost As String, _
                    ByVal WSearchAvgCost As String, _
                    ByVal WSearchLandedCost As String) As VoucherSettingTBLRow
            Dim rowVoucherSettingTBLRow As VoucherSettingTBLRow = CType(Me.NewRow, VoucherSettingTBLRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, VoucherType, VoucherName, VoucherBranch, WSno, WItem, WDefLang, WItemCode, WBarCode, WMode, WUnit, WCategory, WManufacurer, WRack, WBatchCode, WExpDate, WTaxClass, WTaxPer, WQty, WRate, WDiscPerPerQty, WDiscAmtPerQty, WTaxablePerQty, WTaxPerQty, WWithTaxPerQty, WSGSTPer, WSGSTAmt, WCGSTPer, WCGSTAmt, WIGSTPer, WIGSTAmt, WCESSPer, WCESSAmt, WGrandTotal, WDiscTotal, WTaxableTotal, WTaxTotal, WNetAmt, PrintMode, RestrictRePrint, BillDiscount, ItemDiscountPer, ItemDiscountAmt, ZeroValueVoucherProcess, ChaingeVCDateAndTime, Costing, SMSAction, SMSText, PartySelection, DefaultItemSearchMode, EditRate, ZeroValueItemEntry, NegativeStockProcess, DefaultPrintTemplate, VoucherHead, VCToHead, VCNoHead, Prefix, Suffix, LastINVNo, TandC, DefPriceList, DefEmployee, DefMOP, WSearchItemName, WSearchDefLang, WSearchItemCode, WSearchBarcode, WSearchCost, WSearchRetail, WSearchWholeSale, WSearchMRP, LastVcNoB, TaxCalcMode, WItemDescription, WImportingReference, WPartyItemReference, WWarranty, WCountryOfOrigin, WCustomize1, WCustomize2, WCustomize3, DefaultStkLocation, MinMaxPriceVouchers, SMSSendingMode, DefTAXCatShortNo, SMSTemplateID, WUpdRetailPricePer, WUpdRetailPriceAmt, WUpdWholesalePricePer, WUpdWholesalePriceAmt, WUpdMRPPer, WUpdMRPAmt, VoucherQRcode, DefaultSearchFocus, PrintPageSize, PageSizeTemplate, PrintWidth, PrintHeight, AutoSalesPriceUpdate, PriceListSelection, WCostRate, WFreeQty, WFreeAmt, HoldTransaction, WCostPlusTax, ItemwisePrintSelection, WEmployee, WLineDescription, SummarizeItemsOnBarcodeScan, WStockLocation, WPicture, WLandingCost, WAverageCost, WLastCost, CompulsoryEmployeeSelect, WSearchLastPCost, WSearchAvgCost, WSearchLandedCost}
            rowVoucherSettingTBLRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVoucherSettingTBLRow)
            Return rowVoucherSettingTBLRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")> _
        Public Function FindByVcSetID(ByVal VcSetID As Integer) As VoucherSettingTBLRow
            Return CType(Me.Rows.Find(New Object() {VcSetID}), VoucherSettingTBLRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VoucherSettingTBLDataTable = CType(MyBase.Clone, VoucherSettingTBLDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VoucherSettingTBLDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")> _
        Friend Sub InitVars()
            Me.columnVcSetID = MyBase.Columns("VcSetID")
            Me.columnVoucherType = MyBase.Columns("VoucherType")
            Me.columnVoucherName = MyBase.Columns("VoucherName")
            Me.columnVoucherBranch = MyBase.Columns("VoucherBranch")
            Me.columnWSno = MyBase.Columns("WSno")
            Me.columnWItem = MyBase.Columns("WItem")
            Me.columnWDefLang = MyBase.Columns("WDefLang")
            Me.columnWItemCode = MyBase.Columns("WItemCode")
            Me.columnWBarCode = MyBase.Columns("WBarCode")
            Me.columnWMode = MyBase.Columns("WMode")
            Me.columnWUnit = MyBase.Columns("WUnit")
            Me.columnWCategory = MyBase.Columns("WCategory")
            Me.columnWManufacurer = MyBase.Columns("WManufacurer")
            Me.columnWRack = MyBase.Columns("WRack")
            Me.columnWBatchCode = MyBase.Columns("WBatchCode")
            Me.columnWExpDate = MyBase.Columns("WExpDate")
            Me.columnWTaxClass = MyBase.Columns("WTaxClass")
            Me.columnWTaxPer = MyBase.Columns("WTaxPer")
            Me.columnWQty = MyBase.Columns("WQty")
            Me.columnWRate = MyBase.Columns("WRate")
            Me.columnWDiscPerPerQty = MyBase.Columns("WDiscPerPerQty")
            Me.columnWDiscAmtPerQty = MyBase.Columns("WDiscAmtPerQty")
            Me.columnWTaxablePerQty = MyBase.Columns("WTaxablePerQty")
            Me.columnWTaxPerQty = MyBase.Columns("WTaxPerQty")
            Me.columnWWithTaxPerQty = MyBase.Columns("WWithTaxPerQty")
            Me.columnWSGSTPer = MyBase.Columns("WSGSTPer")
            Me.columnWSGSTAmt = MyBase.Columns("WSGSTAmt")
            Me.columnWCGSTPer = MyBase.Columns("WCGSTPer")
            Me.columnWCGSTAmt = MyBase.Columns("WCGSTAmt")
            Me.columnWIGSTPer = MyBase.Columns("WIGSTPer")
            Me.columnWIGSTAmt = MyBase.Columns("WIGSTAmt")
            Me.columnWCESSPer = MyBase.Columns("WCESSPer")
            Me.columnWCESSAmt = MyBase.Columns("WCESSAmt")
            Me.columnWGrandTotal = MyBase.Columns("WGrandTotal")
            Me.columnWDiscTotal = MyBase.Columns("WDiscTotal")
            Me.columnWTaxableTotal = MyBase.Columns("WTaxableTotal")
            Me.columnWTaxTotal = MyBase.Columns("WTaxTotal")
            Me.columnWNetAmt = MyBase.Columns("WNetAmt")
            Me.columnPrintMode = MyBase.Columns("PrintMode")
            Me.columnRestrictRePrint = MyBase.Columns("RestrictRePrint")
            Me.columnBillDiscount = MyBase.Columns("BillDiscount")
            Me.columnItemDiscountPer = MyBase.Columns("ItemDiscountPer")
            Me.columnItemDiscountAmt = MyBase.Columns("ItemDiscountAmt")
            Me.columnZeroValueVoucherProcess = MyBase.Columns("ZeroValueVoucherProcess")
            Me.columnChaingeVCDateAndTime = MyBase.Columns("ChaingeVCDateAndTime")
            Me.columnCosting = MyBase.Columns("Costing")
            Me.columnSMSAction = MyBase.Columns("SMSAction")
            Me.columnSMSText = MyBase.Columns("SMSText")
            Me.columnPartySelection = MyBase.Columns("PartySelection")
            Me.columnDefaultItemSearchMode = MyBase.Columns("DefaultItemSearchMode")
            Me.columnEditRate = MyBase.Columns("EditRate")
            Me.columnZeroValueItemEntry = MyBase.Columns("ZeroValueItemEntry")
            Me.columnNegativeStockProcess = MyBase.Columns("NegativeStockProcess")
            Me.columnDefaultPrintTemplate = MyBase.Columns("DefaultPrintTemplate")
            Me.columnVoucherHead = MyBase.Columns("VoucherHead")
            Me.columnVCToHead = MyBase.Columns("VCToHead")
            Me.columnVCNoHead = MyBase.Columns("VCNoHead")
            Me.columnPrefix = MyBase.Columns("Prefix")
            Me.columnSuffix = MyBase.Columns("Suffix")
            Me.columnLastINVNo = MyBase.Columns("LastINVNo")
            Me.columnTandC = MyBase.Columns("TandC")
            Me.columnDefPriceList = MyBase.Columns("DefPriceList")
            Me.columnDefEmployee = MyBase.Columns("DefEmployee")
            Me.columnDefMOP = MyBase.Columns("DefMOP")
            Me.columnWSearchItemName = MyBase.Columns("WSearchItemName")
            Me.columnWSearchDefLang = MyBase.Columns("WSearchDefLang")
            Me.columnWSearchItemCode = MyBase.Columns("WSearchItemCode")
            Me.columnWSearchBarcode = MyBase.Columns("WSearchBarcode")
            Me.columnWSearchCost = MyBase.Columns("WSearchCost")
            Me.columnWSearchRetail = MyBase.Columns("WSearchRetail")
            Me.columnWSearchWholeSale = MyBase.Columns("WSearchWholeSale")
            Me.columnWSearchMRP = MyBase.Columns("WSearchMRP")
            Me.columnLastVcNoB = MyBase.Columns("LastVcNoB")
            Me.columnTaxCalcMode = MyBase.Columns("TaxCalcMode")
            Me.columnWItemDescription = MyBase.Columns("WItemDescription")
            Me.columnWImportingReference = MyBase.Columns("WImportingReference")
            Me.columnWPartyItemReference = MyBase.Columns("WPartyItemReference")
            Me.columnWWarranty = MyBase.Columns("WWarranty")
            Me.columnWCountryOfOrigin = MyBase.Columns("WCountryOfOrigin")
            Me.columnWCustomize1 = MyBase.Columns("WCustomize1")
            Me.columnWCustomize2 = MyBase.Columns("WCustomize2")
            Me.columnWCustomize3 = MyBase.Columns("WCustomize3")
            Me.columnDefaultStkLocation = MyBase.Columns("DefaultStkLocation")
            Me.columnMinMaxPriceVouchers = MyBase.Columns("MinMaxPriceVouchers")
            Me.columnSMSSendingMode = MyBase.Columns("SMSSendingMode")
            Me.columnDefTAXCatShortNo = MyBase.Columns("DefTAXCatShortNo")
            Me.columnSMSTemplateID = MyBase.Columns("SMSTemplateID")
            Me.columnWUpdRetailPricePer = MyBase.Columns("WUpdRetailPricePer")
            Me.columnWUpdRetailPriceAmt = MyBase.Columns("WUpdRetailPriceAmt")
            Me.columnWUpdWholesalePricePer = MyBase.Columns("WUpdWholesalePricePer")
            Me.columnWUpdWholesalePriceAmt = MyBase.Columns("WUpdWholesalePriceAmt")
            Me.columnWUpdMRPPer = MyBase.Columns("WUpdMRPPer")
            Me.columnWUpdMRPAmt = MyBase.Columns("WUpdMRPAmt")
            Me.columnVoucherQRcode = MyBase.Columns("VoucherQRcode")
            Me.columnDefaultSearchFocus = MyBase.Columns("DefaultSearchFocus")
            Me.columnPrintPageSize = MyBase.Columns("PrintPageSize")
            Me.columnPageSizeTemplate = MyBase.Columns("PageSizeTemplate")
            Me.columnPrintWidth = MyBase.Columns("PrintWidth")
            Me.columnPrintHeight = MyBase.Columns("PrintHeight")
            Me.columnAutoSalesPriceUpdate = MyBase.Columns("AutoSalesPriceUpdate")
            Me.columnPriceListSelection = MyBase.Columns("PriceListSelection")
            Me.columnWCostRate = MyBase.Columns("WCostRate")
            Me.columnWFreeQty = MyBase.Columns("WFreeQty")
            Me.columnWFreeAmt = MyBase.Columns("WFreeAmt")
            Me.columnHoldTransaction = MyBase.Columns("HoldTransaction")
            Me.columnWCostPlusTax = MyBase.Columns("WCostPlusTax")
            Me.columnItemwisePrintSelection = MyBase.Columns("ItemwisePrintSelection")
            Me.columnWEmployee = MyBase.Columns("WEmployee")
            Me.columnWLineDescription = MyBase.Columns("WLineDescription")
            Me.columnSummarizeItemsOnBarcodeScan = MyBase.Columns("SummarizeItemsOnBarcodeScan")
            Me.columnWStockLocation = MyBase.Columns("WStockLocation")
            Me.columnWPicture = MyBase.Columns("WPicture")
            Me.columnWLandingCost = MyBase.Columns("WLandingCost")
            Me.columnWAverageCost = MyBase.Columns("WAverageCost")
            Me.columnWLastCost = MyBase.Columns("WLastCost")
            Me.columnCompulsoryEmployeeSelect = MyBase.Columns("CompulsoryEmployeeSelect")
            Me.columnWSearchLastPCost = MyBase.Columns("WSearchLastPCost")
            Me.columnWSearchAvgCost = MyBase.Columns("WSearchAvgCost")
            Me.columnWSearchLandedCost = MyBase.Columns("WSearchLandedCost")
        End Sub

    End Class

End Class
