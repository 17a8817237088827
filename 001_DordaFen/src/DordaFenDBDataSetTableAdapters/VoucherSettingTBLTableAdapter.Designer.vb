Namespace DordaFenDBDataSetTableAdapters
    
    Partial Public Class VoucherSettingTBLTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.DordaFenDBConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(2) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT VcSetID, VoucherType, VoucherName, VoucherBranch, WSno, WItem, WDefLang, W"& _ 
                "ItemCode, WBarCode, WMode, WUnit, WCategory, WManufacurer, WRack, WBatchCode, WE"& _ 
                "xpDate, WTaxClass, WTaxPer, WQty, WRate, WDiscPerPerQty, WDiscAmtPerQty, WTaxabl"& _ 
                "ePerQty, WTaxPerQty, WWithTaxPerQty, WSGSTPer, WSGSTAmt, WCGSTPer, WCGSTAmt, WIG"& _ 
                "STPer, WIGSTAmt, WCESSPer, WCESSAmt, WGrandTotal, WDiscTotal, WTaxableTotal, WTa"& _ 
                "xTotal, WNetAmt, PrintMode, RestrictRePrint, BillDiscount, ItemDiscountPer, Item"& _ 
                "DiscountAmt, ZeroValueVoucherProcess, ChaingeVCDateAndTime, Costing, SMSAction, "& _ 
                "SMSText, PartySelection, DefaultItemSearchMode, EditRate, ZeroValueItemEntry, Ne"& _ 
                "gativeStockProcess, DefaultPrintTemplate, VoucherHead, VCToHead, VCNoHead, Prefi"& _ 
                "x, Suffix, LastINVNo, TandC, DefPriceList, DefEmployee, DefMOP, WSearchItemName,"& _ 
                " WSearchDefLang, WSearchItemCode, WSearchBarcode, WSearchCost, WSearchRetail, WSe"& _ 
                "archWholeSale, WSearchMRP, LastVcNoB, TaxCalcMode, WItemDescription, WImportingR"& _ 
                "eference, WPartyItemReference, WWarranty, WCountryOfOrigin, WCustomize1, WCustom"& _ 
                "ize2, WCustomize3, DefaultStkLocation, MinMaxPriceVouchers, SMSSendingMode, DefT"& _ 
                "AXCatShortNo, SMSTemplateID, WUpdMRPAmt, WUpdMRPPer, WUpdRetailPriceAmt, WUpdRet"& _ 
                "ailPricePer, WUpdWholesalePriceAmt, WUpdWholesalePricePer, VoucherQRcode, Defaul"& _ 
                "tSearchFocus, PageSizeTemplate, PrintHeight, PrintPageSize, PrintWidth, AutoSale"& _ 
                "sPriceUpdate, PriceListSelection, WCostRate, WFreeAmt, WFreeQty, HoldTransaction"& _ 
                ", WCostPlusTax, ItemwisePrintSelection, WEmployee, WLineDescription, SummarizeIt"& _ 
                "emsOnBarcodeScan, WStockLocation, WPicture, WAverageCost, WLandingCost, WLastCos"& _ 
                "t, CompulsoryEmployeeSelect, WSearchAvgCost, WSearchLandedCost, WSearchLastPCost"& _ 
                " FROM VoucherSettingTBL"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT VcSetID, VoucherType, VoucherName, VoucherBranch, WSno, WItem, WDefLang, W"& _ 
                "ItemCode, WBarCode, WMode, WUnit, WCategory, WManufacurer, WRack, WBatchCode, WE"& _ 
                "xpDate, WTaxClass, WTaxPer, WQty, WRate, WDiscPerPerQty, WDiscAmtPerQty, WTaxabl"& _ 
                "ePerQty, WTaxPerQty, WWithTaxPerQty, WSGSTPer, WSGSTAmt, WCGSTPer, WCGSTAmt, WIG"& _ 
                "STPer, WIGSTAmt, WCESSPer, WCESSAmt, WGrandTotal, WDiscTotal, WTaxableTotal, WTa"& _ 
                "xTotal, WNetAmt, PrintMode, RestrictRePrint, BillDiscount, ItemDiscountPer, Item"& _ 
                "DiscountAmt, ZeroValueVoucherProcess, ChaingeVCDateAndTime, Costing, SMSAction, "& _ 
                "SMSText, PartySelection, DefaultItemSearchMode, EditRate, ZeroValueItemEntry, Ne"& _ 
                "gativeStockProcess, DefaultPrintTemplate, VoucherHead, VCToHead, VCNoHead, Prefi"& _ 
                "x, Suffix, LastINVNo, TandC, DefPriceList, DefEmployee, DefMOP, WSearchItemName,"& _ 
                " WSearchDefLang, WSearchItemCode, WSearchBarcode, WSearchCost, WSearchRetail, WSe"& _ 
                "archWholeSale, WSearchMRP, LastVcNoB, TaxCalcMode, WItemDescription, WImportingR"& _ 
                "eference, WPartyItemReference, WWarranty, WCountryOfOrigin, WCustomize1, WCustom"& _ 
                "ize2, WCustomize3, DefaultStkLocation, MinMaxPriceVouchers, SMSSendingMode, DefT"& _ 
                "AXCatShortNo, SMSTemplateID, WUpdMRPAmt, WUpdMRPPer, WUpdRetailPriceAmt, WUpdRet"& _ 
                "ailPricePer, WUpdWholesalePriceAmt, WUpdWholesalePricePer, VoucherQRcode, Defaul"& _ 
                "tSearchFocus, PageSizeTemplate, PrintHeight, PrintPageSize, PrintWidth, AutoSale"& _ 
                "sPriceUpdate, PriceListSelection, WCostRate, WFreeAmt, WFreeQty, HoldTransaction"& _ 
                ", WCostPlusTax, ItemwisePrintSelection, WEmployee, WLineDescription, SummarizeIt"& _ 
                "emsOnBarcodeScan, WStockLocation, WPicture, WAverageCost, WLandingCost, WLastCos"& _ 
                "t, CompulsoryEmployeeSelect, WSearchAvgCost, WSearchLandedCost, WSearchLastPCost"& _ 
                " FROM VoucherSettingTBL WHERE (VoucherName = @VoucherName) AND (VoucherBranch ="& _ 
                " @VoucherBranch)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "VoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VoucherBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "VoucherBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT VcSetID, VoucherType, VoucherName, VoucherBranch, WSno, WItem, WDefLang, W"& _ 
                "ItemCode, WBarCode, WMode, WUnit, WCategory, WManufacurer, WRack, WBatchCode, WE"& _ 
                "xpDate, WTaxClass, WTaxPer, WQty, WRate, WDiscPerPerQty, WDiscAmtPerQty, WTaxabl"& _ 
                "ePerQty, WTaxPerQty, WWithTaxPerQty, WSGSTPer, WSGSTAmt, WCGSTPer, WCGSTAmt, WIG"& _ 
                "STPer, WIGSTAmt, WCESSPer, WCESSAmt, WGrandTotal, WDiscTotal, WTaxableTotal, WTa"& _ 
                "xTotal, WNetAmt, PrintMode, RestrictRePrint, BillDiscount, ItemDiscountPer, Item"& _ 
                "DiscountAmt, ZeroValueVoucherProcess, ChaingeVCDateAndTime, Costing, SMSAction, "& _ 
                "SMSText, PartySelection, DefaultItemSearchMode, EditRate, ZeroValueItemEntry, Ne"& _ 
                "gativeStockProcess, DefaultPrintTemplate, VoucherHead, VCToHead, VCNoHead, Prefi"& _ 
                "x, Suffix, LastINVNo, TandC, DefPriceList, DefEmployee, DefMOP, WSearchItemName,"& _ 
                " WSearchDefLang, WSearchItemCode, WSearchBarcode, WSearchCost, WSearchRetail, WSe"& _ 
                "archWholeSale, WSearchMRP, LastVcNoB, TaxCalcMode, WItemDescription, WImportingR"& _ 
                "eference, WPartyItemReference, WWarranty, WCountryOfOrigin, WCustomize1, WCustom"& _ 
                "ize2, WCustomize3, DefaultStkLocation, MinMaxPriceVouchers, SMSSendingMode, DefT"& _ 
                "AXCatShortNo, SMSTemplateID, WUpdMRPAmt, WUpdMRPPer, WUpdRetailPriceAmt, WUpdRet"& _ 
                "ailPricePer, WUpdWholesalePriceAmt, WUpdWholesalePricePer, VoucherQRcode, Defaul"& _ 
                "tSearchFocus, PageSizeTemplate, PrintHeight, PrintPageSize, PrintWidth, AutoSale"& _ 
                "sPriceUpdate, PriceListSelection, WCostRate, WFreeAmt, WFreeQty, HoldTransaction"& _ 
                ", WCostPlusTax, ItemwisePrintSelection, WEmployee, WLineDescription, SummarizeIt"& _ 
                "emsOnBarcodeScan, WStockLocation, WPicture, WAverageCost, WLandingCost, WLastCos"& _ 
                "t, CompulsoryEmployeeSelect, WSearchAvgCost, WSearchLandedCost, WSearchLastPCost"& _ 
                " FROM VoucherSettingTBL WHERE (VoucherName = @VoucherName) AND (VoucherBranch ="& _ 
                " @VoucherBranch) AND (LastINVNo = @LastINVNo)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "VoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VoucherBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "VoucherBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastINVNo", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LastINVNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DordaFenDBDataSet.VoucherSettingTBLDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DordaFenDBDataSet.VoucherSettingTBLDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DordaFenDBDataSet.VoucherSettingTBLDataTable = New DordaFenDBDataSet.VoucherSettingTBLDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByVoucherNameVoucherBranch(ByVal dataTable As DordaFenDBDataSet.VoucherSettingTBLDataTable, ByVal VoucherName As String, ByVal VoucherBranch As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (VoucherName Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(VoucherName,String)
            End If
            If (VoucherBranch Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(VoucherBranch,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByVoucherNameVoucherBranchLastINVNo(ByVal dataTable As DordaFenDBDataSet.VoucherSettingTBLDataTable, ByVal VoucherName As String, ByVal VoucherBranch As String, ByVal LastINVNo As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (VoucherName Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(VoucherName,String)
            End If
            If (VoucherBranch Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(VoucherBranch,String)
            End If
            If (LastINVNo Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(LastINVNo,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DordaFenDBDataSet.VoucherSettingTBLDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DordaFenDBDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "VoucherSettingTBL")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
