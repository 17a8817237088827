' Layout of the database updater: creates the controls the other pieces of this class declare. Each
' step filters a binding source and reads its bound text box, or adds a row and fills it through its
' grid's CurrentRow, so the grids' columns follow the DataSet table's column order (the voucher
' settings and ledger grids the order their code indexes) and have no new-row line, as the code
' counts their rows; EndTimer starts the run once the form is loaded. Written from the declared
' fields and the code (no designer copy survives).
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Update2Frm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.VoucherSettingTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VoucherSettingTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter()
        Me.BranchHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BranchHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter()
        Me.UserAcc2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UserAcc2TableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.UserAcc2TableAdapter()
        Me.UsrPrmissBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UsrPrmissTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.UsrPrmissTableAdapter()
        Me.DBverTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DBverTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.DBverTBLTableAdapter()
        Me.StockLocationHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StockLocationHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.StockLocationHeadTableAdapter()
        Me.AreaPartyTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AreaPartyTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.AreaPartyTBLTableAdapter()
        Me.DataEntryUpdBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataEntryUpdTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.DataEntryUpdTableAdapter()
        Me.SMSSettingsTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SMSSettingsTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.SMSSettingsTBLTableAdapter()
        Me.TaxCategoryHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TaxCategoryHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TaxCategoryHeadTableAdapter()
        Me.CurrencyHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CurrencyHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.CurrencyHeadTableAdapter()
        Me.AccountGroupHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AccountGroupHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.AccountGroupHeadTableAdapter()
        Me.TaxHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TaxHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TaxHeadTblTableAdapter()
        Me.LedgerHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter()
        Me.SerialsTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SerialsTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.SerialsTBLTableAdapter()
        Me.ItemHeadSettingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ItemHeadSettingsTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadSettingsTableAdapter()
        Me.SerialsLedTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SerialsLedTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.SerialsLedTBLTableAdapter()
        Me.VoucherNamesTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VoucherNamesTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.VoucherNamesTBLTableAdapter()
        Me.SectionsTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SectionsTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.SectionsTBLTableAdapter()
        Me.ProjectLabelsTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProjectLabelsTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ProjectLabelsTBLTableAdapter()
        Me.VCRefHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VCRefHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.VCRefHeadTableAdapter()
        Me.CLTraSingleRptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CLTraSingleRptTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.CLTraSingleRptTableAdapter()
        Me.CLTraItmRptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CLTraItmRptTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.CLTraItmRptTableAdapter()
        Me.StkRptWidthRpBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StkRptWidthRpTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.StkRptWidthRpTableAdapter()
        Me.InquiryStatusTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InquiryStatusTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.InquiryStatusTblTableAdapter()
        Me.BatchAutoGenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BatchAutoGenTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BatchAutoGenTableAdapter()
        Me.VoucherNamesTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.VoucherNamesTBLDataGridViewSMSVCIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VoucherNamesTBLDataGridViewVoucherNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VoucherNamesTBLDataGridViewVcTypeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VoucherNamesTBLDataGridViewVoucherTypeVCColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SectionsTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.SectionsTBLDataGridViewSectIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SectionsTBLDataGridViewSectionNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectLabelsTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.ProjectLabelsTBLDataGridViewPrCsIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectLabelsTBLDataGridViewPrSerialNumberColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectLabelsTBLDataGridViewPrDescriptionColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectLabelsTBLDataGridViewPrCustomerNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectLabelsTBLDataGridViewPrCustomerContactColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectLabelsTBLDataGridViewPrCustomerAddressColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectLabelsTBLDataGridViewPrJobLocationColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectLabelsTBLDataGridViewPrStartDateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectLabelsTBLDataGridViewPrEndDateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectLabelsTBLDataGridViewPrReferanceColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectLabelsTBLDataGridViewPrSupervisorColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectLabelsTBLDataGridViewPrAssignedPersonColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectLabelsTBLDataGridViewPrEstAmtColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectLabelsTBLDataGridViewPrNotesColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectLabelsTBLDataGridViewPrCustom1Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectLabelsTBLDataGridViewPrCustom2Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectLabelsTBLDataGridViewPrCustom3Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectLabelsTBLDataGridViewPrCustom4Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectLabelsTBLDataGridViewPrCustom5Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VCRefHeadDataGridView = New System.Windows.Forms.DataGridView()
        Me.VCRefHeadDataGridViewVRIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VCRefHeadDataGridViewHRef1Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VCRefHeadDataGridViewHRef2Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VCRefHeadDataGridViewHRef3Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VCRefHeadDataGridViewHRef4Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VCRefHeadDataGridViewHRef5Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VCRefHeadDataGridViewHRef6Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VCRefHeadDataGridViewHRef7Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VCRefHeadDataGridViewHRef8Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VCRefHeadDataGridViewHRef9Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VCRefHeadDataGridViewHRef10Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VCRefHeadDataGridViewRefVoucherColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridView = New System.Windows.Forms.DataGridView()
        Me.CLTraSingleRptDataGridViewCLSRIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewSDateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewSVoucherColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewSVoucherTypeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewSBranchColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewSDestBranchColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewSInvNoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewSPartyColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewSTaxNoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewSReferenceColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewSPriceListColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewSEmployeeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewSUserColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewSTotalQtyColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewSGrandTotalColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewSDiscountColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewSTaxableAmtColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewSNonTaxableAmtColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewSTaxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewSNetAmountColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewSMOPColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewSMOPCashACColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewSMOPCashAmtColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewSMOPBankACColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewSMOPBankAmtColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewSMOPCreditACColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewSMOPCreditAmtColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewSExtraAccountColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewSExtraACDetailsColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewSExtraAccAmtColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewSNetMinExtraAccColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewSNarrationColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewSImportingStatusColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewSSGSTColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewSCGSTColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewSIGSTColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewSCessColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewSPartyStateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewSStateCodeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewSTransactionTypeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewSBusinessTypeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewSPrifitColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewiSProfitPerColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewiSFreeQtyColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptDataGridViewiSFreeAmtColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockLocationHeadDataGridView = New System.Windows.Forms.DataGridView()
        Me.StockLocationHeadDataGridViewLocIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockLocationHeadDataGridViewStockLocBranchColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockLocationHeadDataGridViewStockLocationNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockLocationHeadDataGridViewStockLocationQtyColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockLocationHeadDataGridViewLocationStkINColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockLocationHeadDataGridViewLocationStkOUTColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SMSSettingsTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.SMSSettingsTBLDataGridViewSMSSetIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SMSSettingsTBLDataGridViewSMSSetWebsiteColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SMSSettingsTBLDataGridViewSMSSetAPI1Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SMSSettingsTBLDataGridViewSMSSetUserNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SMSSettingsTBLDataGridViewSMSSetAPI2Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SMSSettingsTBLDataGridViewSMSSetPasswordColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SMSSettingsTBLDataGridViewSMSSetAPI3Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SMSSettingsTBLDataGridViewSMSSetSMSTxtColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SMSSettingsTBLDataGridViewSMSSetAPI4Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SMSSettingsTBLDataGridViewSMSSetMobNoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SMSSettingsTBLDataGridViewSMSSetAPI5Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SMSSettingsTBLDataGridViewSMSSettCountryCodeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SMSSettingsTBLDataGridViewSMSSenderColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SMSSettingsTBLDataGridViewSMSSenderCodeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxCategoryHeadDataGridView = New System.Windows.Forms.DataGridView()
        Me.TaxCategoryHeadDataGridViewTAXCatIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxCategoryHeadDataGridViewTAXCatShorNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxCategoryHeadDataGridViewTAXCatDiscriptionColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxCategoryHeadDataGridViewTAXCatShortNoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxCategoryHeadDataGridViewTAXCatCountryColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxCategoryHeadDataGridViewTAXCATAmountColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxCategoryHeadDataGridViewTAXCATAdjustmentColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxCategoryHeadDataGridViewTAXCATVatAmtColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxCategoryHeadDataGridViewTAXCatSortingColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrencyHeadDataGridView = New System.Windows.Forms.DataGridView()
        Me.CurrencyHeadDataGridViewCurrencyIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrencyHeadDataGridViewCurrencyColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrencyHeadDataGridViewCurrAmountColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrencyHeadDataGridViewCurrInwMajorColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrencyHeadDataGridViewCurrInwMinorColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrencyHeadDataGridViewCurrDecimalPlaceColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccountGroupHeadDataGridView = New System.Windows.Forms.DataGridView()
        Me.AccountGroupHeadDataGridViewAcGroupIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccountGroupHeadDataGridViewGroupNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccountGroupHeadDataGridViewGrupUnderColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccountGroupHeadDataGridViewGroupActColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxHeadTblDataGridView = New System.Windows.Forms.DataGridView()
        Me.TaxHeadTblDataGridViewTaxMnIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxHeadTblDataGridViewTaxSpecifcIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxHeadTblDataGridViewPurchaseVATPerColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxHeadTblDataGridViewSalesVatPerColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxHeadTblDataGridViewCGSTPerColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxHeadTblDataGridViewSGSTPerColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxHeadTblDataGridViewIGSTPerColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxHeadTblDataGridViewCessPerColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxHeadTblDataGridViewTCDiscriptionColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedgerHeadTblDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn114 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn115 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn142 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedgID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedLedgerType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedgerUnder = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedAccountSpecific = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedDashboardDisplay = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedAct = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SerialsTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.SerialsTBLDataGridViewSLIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SerialsTBLDataGridViewItemCodeStatusColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SerialsTBLDataGridViewItemCodePrefixColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SerialsTBLDataGridViewItemCodeStartingColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SerialsTBLDataGridViewBarcodeStatusColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SerialsTBLDataGridViewBarcodePrefixColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SerialsTBLDataGridViewBarcodeStaringColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SerialsTBLDataGridViewItemCodeAvoidSpecialCharColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemHeadSettingsDataGridView = New System.Windows.Forms.DataGridView()
        Me.ItemHeadSettingsDataGridViewISIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemHeadSettingsDataGridViewSalesRatePercentageColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemHeadSettingsDataGridViewWholeSaleRatePercentageColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemHeadSettingsDataGridViewMRPRatePercentageColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemHeadSettingsDataGridViewMINRatePercentageColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemHeadSettingsDataGridViewMAXRatePercentageColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SerialsLedTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.SerialsLedTBLDataGridViewSLLedIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SerialsLedTBLDataGridViewLedGenStatusColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SerialsLedTBLDataGridViewLedPrefixColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SerialsLedTBLDataGridViewLedStartingColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BranchHeadTblDataGridView = New System.Windows.Forms.DataGridView()
        Me.BranchHeadTblDataGridViewBranchIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BranchHeadTblDataGridViewBranchNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BranchHeadTblDataGridViewBranchQtyColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BranchHeadTblDataGridViewBranchUnitColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BranchHeadTblDataGridViewBranchBackColorColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BranchHeadTblDataGridViewBranchStkINColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BranchHeadTblDataGridViewBranchStkOUTColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BranchHeadTblDataGridViewTotalTrColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BranchHeadTblDataGridViewCashTrColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BranchHeadTblDataGridViewBankTrColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BranchHeadTblDataGridViewCreditTrColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BranchHeadTblDataGridViewProfitTrColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BranchHeadTblDataGridViewBranchIsEnableColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BranchHeadTblDataGridViewCustomsVATPercentageColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BranchHeadTblDataGridViewCustomsDutyPercentageColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VoucherSettingTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrintMode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RestrictRePrint = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VoucherHead = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VCToHead = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VCNoHead = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserAcc2DataGridView = New System.Windows.Forms.DataGridView()
        Me.UserAcc2DataGridViewUsrIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserAcc2DataGridViewUserNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserAcc2DataGridViewPasswordColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserAcc2DataGridViewUserRollColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserAcc2DataGridViewUsrBranchColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserAcc2DataGridViewAllowedPCColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserAcc2DataGridViewBranchAccessColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserAcc2DataGridViewUsrPinColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserAcc2DataGridViewCopyBranchColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserAcc2DataGridViewCopyVoucherColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserAcc2DataGridViewCopyVoucherNumberColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserAcc2DataGridViewUserAppAccessColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserAcc2DataGridViewUserGroupColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridView = New System.Windows.Forms.DataGridView()
        Me.CLTraItmRptDataGridViewCLTIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiDateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiBranchColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiVoucherColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiVoucherTypeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiInvNoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiPartyColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiTaxNoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiReferenceColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiPriceListColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiEmployeeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiMOPColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiUserColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiItemNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiItemOthLangColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiItemCodeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiBarcodeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiModeOfItemColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiUnitColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiCategoryColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiManufacturerColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiRackColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiSectionColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiCountryOfOriginColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiBatchCodeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiExpiryDateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiTaxClassColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiTaxPerColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiQtyColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiRateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiDiscountPerPerItemColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiDiscountAmtPerItemColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiTaxableRatePerItemColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiTaxRatePerItemColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiTaxableRateWithTaxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiSGSTPerColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiSGSTAmtColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiCGSTPerColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiCGSTAmtColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiIGSTPerColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiIGSTAmtColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiCessPerColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiCessAmtColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiGrandTotalColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiDiscountTotalColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiTaxableTotalColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiTaxTotalColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiNetTotalColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiLineDescriptionColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiImportingStatusColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiCostRateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiProfitPerqtyColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiProfitTotalColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiProfitPerColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiFreeQtyColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiFreeAmtColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiNonTaxableAmtColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptDataGridViewiStockInHandColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StkRptWidthRpDataGridView = New System.Windows.Forms.DataGridView()
        Me.StkRptWidthRpDataGridViewsrwrIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StkRptWidthRpDataGridViewItemNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StkRptWidthRpDataGridViewItemCodeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StkRptWidthRpDataGridViewItemBarcodeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StkRptWidthRpDataGridViewQtyColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StkRptWidthRpDataGridViewUnitColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StkRptWidthRpDataGridViewCostRateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StkRptWidthRpDataGridViewSaleRateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StkRptWidthRpDataGridViewWhRateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StkRptWidthRpDataGridViewPricelist1Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StkRptWidthRpDataGridViewPricelist2Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StkRptWidthRpDataGridViewPricelist3Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StkRptWidthRpDataGridViewPricelist4Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StkRptWidthRpDataGridViewPricelist5Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StkRptWidthRpDataGridViewCategoryColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StkRptWidthRpDataGridViewManufacturerColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StkRptWidthRpDataGridViewRackColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StkRptWidthRpDataGridViewSectionColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StkRptWidthRpDataGridViewStockValueColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StkRptWidthRpDataGridViewReOrderLevelColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StkRptWidthRpDataGridViewTaxClassColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StkRptWidthRpDataGridViewModeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InquiryStatusTblDataGridView = New System.Windows.Forms.DataGridView()
        Me.InquiryStatusTblDataGridViewinqIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InquiryStatusTblDataGridViewinqTittleColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InquiryStatusTblDataGridViewinqCountColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchAutoGenDataGridView = New System.Windows.Forms.DataGridView()
        Me.BatchAutoGenDataGridViewBatchAutoIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchAutoGenDataGridViewAutoBatENorDisColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchAutoGenDataGridViewAutoBatchPrefixColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchAutoGenDataGridViewAutoBatchStatNoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VoucherNameTextBox = New System.Windows.Forms.TextBox()
        Me.VoucherTypeVCTextBox = New System.Windows.Forms.TextBox()
        Me.DBUpdStatusTextBox = New System.Windows.Forms.TextBox()
        Me.RefVoucherTextBox = New System.Windows.Forms.TextBox()
        Me.StockLocBranchTextBox = New System.Windows.Forms.TextBox()
        Me.StockLocationNameTextBox = New System.Windows.Forms.TextBox()
        Me.PartyAreaNameTextBox = New System.Windows.Forms.TextBox()
        Me.PartyAreaDelDriverTextBox = New System.Windows.Forms.TextBox()
        Me.UpdNameTextBox = New System.Windows.Forms.TextBox()
        Me.StatusTextBox = New System.Windows.Forms.TextBox()
        Me.TAXCatShorNameTextBox = New System.Windows.Forms.TextBox()
        Me.CurrencyTextBox = New System.Windows.Forms.TextBox()
        Me.GroupNameTextBox = New System.Windows.Forms.TextBox()
        Me.TaxSpecifcIDTextBox = New System.Windows.Forms.TextBox()
        Me.LedDisplayNameTextBox = New System.Windows.Forms.TextBox()
        Me.DBVerTextBox = New System.Windows.Forms.TextBox()
        Me.BranchNameTextBox = New System.Windows.Forms.TextBox()
        Me.VoucherBranchTextBox = New System.Windows.Forms.TextBox()
        Me.UserNameTextBox = New System.Windows.Forms.TextBox()
        Me.PasswordTextBox = New System.Windows.Forms.TextBox()
        Me.UserRollTextBox = New System.Windows.Forms.TextBox()
        Me.UsrBranchTextBox = New System.Windows.Forms.TextBox()
        Me.PrmIDTextBox = New System.Windows.Forms.TextBox()
        Me.PerUserNameTextBox = New System.Windows.Forms.TextBox()
        Me.PViewTextBox = New System.Windows.Forms.TextBox()
        Me.PNewTextBox = New System.Windows.Forms.TextBox()
        Me.PEditTextBox = New System.Windows.Forms.TextBox()
        Me.PDeleteTextBox = New System.Windows.Forms.TextBox()
        Me.PViewPreviousTextBox = New System.Windows.Forms.TextBox()
        Me.PPrintTextBox = New System.Windows.Forms.TextBox()
        Me.POptionsTextBox = New System.Windows.Forms.TextBox()
        Me.PImportTextBox = New System.Windows.Forms.TextBox()
        Me.PAttachTextBox = New System.Windows.Forms.TextBox()
        Me.PExtraAccTextBox = New System.Windows.Forms.TextBox()
        Me.PShowProfitTextBox = New System.Windows.Forms.TextBox()
        Me.PBillWiseSettleTextBox = New System.Windows.Forms.TextBox()
        Me.PDateEditTextBox = New System.Windows.Forms.TextBox()
        Me.PItemDiscPerTextBox = New System.Windows.Forms.TextBox()
        Me.PItemDiscAmtTextBox = New System.Windows.Forms.TextBox()
        Me.PBillDiscAmtTextBox = New System.Windows.Forms.TextBox()
        Me.PBillDiscPerTextBox = New System.Windows.Forms.TextBox()
        Me.PVoucherTextBox = New System.Windows.Forms.TextBox()
        Me.DBLastUpdTextBox = New System.Windows.Forms.TextBox()
        Me.InqTittleTextBox = New System.Windows.Forms.TextBox()
        Me.LedNameTextBox = New System.Windows.Forms.TextBox()
        Me.VoucherNamesBtn = New System.Windows.Forms.Button()
        Me.SectionBTN = New System.Windows.Forms.Button()
        Me.ProjectLBLBtn = New System.Windows.Forms.Button()
        Me.VCcusRef = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ProductionBtn = New System.Windows.Forms.Button()
        Me.AdminBtn = New System.Windows.Forms.Button()
        Me.PermissionBtn = New System.Windows.Forms.Button()
        Me.StkReptShow = New System.Windows.Forms.Button()
        Me.TRSingleShow = New System.Windows.Forms.Button()
        Me.TransactionShowBtn = New System.Windows.Forms.Button()
        Me.AccGroupBtn = New System.Windows.Forms.Button()
        Me.TaxClassBtn = New System.Windows.Forms.Button()
        Me.LedDisplayName = New System.Windows.Forms.Button()
        Me.SerialsBTN = New System.Windows.Forms.Button()
        Me.PricePercent = New System.Windows.Forms.Button()
        Me.SerialLedBtn = New System.Windows.Forms.Button()
        Me.inquiryStatus = New System.Windows.Forms.Button()
        Me.BatchAutoGenBtn = New System.Windows.Forms.Button()
        Me.EndTimer = New System.Windows.Forms.Timer(Me.components)
        Me.DBverTBLBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.DBverTBLBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherSettingTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserAcc2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsrPrmissBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DBverTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockLocationHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AreaPartyTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataEntryUpdBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SMSSettingsTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxCategoryHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrencyHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountGroupHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SerialsTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemHeadSettingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SerialsLedTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherNamesTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SectionsTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjectLabelsTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VCRefHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CLTraSingleRptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CLTraItmRptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StkRptWidthRpBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InquiryStatusTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatchAutoGenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherNamesTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SectionsTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjectLabelsTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VCRefHeadDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CLTraSingleRptDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockLocationHeadDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SMSSettingsTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxCategoryHeadDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrencyHeadDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountGroupHeadDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxHeadTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SerialsTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemHeadSettingsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SerialsLedTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranchHeadTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherSettingTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserAcc2DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CLTraItmRptDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StkRptWidthRpDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InquiryStatusTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatchAutoGenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VoucherSettingTBLBindingSource
        '
        Me.VoucherSettingTBLBindingSource.DataMember = "VoucherSettingTBL"
        Me.VoucherSettingTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.VoucherSettingTBLTableAdapter.ClearBeforeFill = True
        '
        'BranchHeadTblBindingSource
        '
        Me.BranchHeadTblBindingSource.DataMember = "BranchHeadTbl"
        Me.BranchHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.BranchHeadTblTableAdapter.ClearBeforeFill = True
        '
        'UserAcc2BindingSource
        '
        Me.UserAcc2BindingSource.DataMember = "UserAcc2"
        Me.UserAcc2BindingSource.DataSource = Me.DordaFenDBDataSet
        Me.UserAcc2TableAdapter.ClearBeforeFill = True
        '
        'UsrPrmissBindingSource
        '
        Me.UsrPrmissBindingSource.DataMember = "UsrPrmiss"
        Me.UsrPrmissBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.UsrPrmissTableAdapter.ClearBeforeFill = True
        '
        'DBverTBLBindingSource
        '
        Me.DBverTBLBindingSource.DataMember = "DBverTBL"
        Me.DBverTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.DBverTBLTableAdapter.ClearBeforeFill = True
        '
        'StockLocationHeadBindingSource
        '
        Me.StockLocationHeadBindingSource.DataMember = "StockLocationHead"
        Me.StockLocationHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.StockLocationHeadTableAdapter.ClearBeforeFill = True
        '
        'AreaPartyTBLBindingSource
        '
        Me.AreaPartyTBLBindingSource.DataMember = "AreaPartyTBL"
        Me.AreaPartyTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.AreaPartyTBLTableAdapter.ClearBeforeFill = True
        '
        'DataEntryUpdBindingSource
        '
        Me.DataEntryUpdBindingSource.DataMember = "DataEntryUpd"
        Me.DataEntryUpdBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.DataEntryUpdTableAdapter.ClearBeforeFill = True
        '
        'SMSSettingsTBLBindingSource
        '
        Me.SMSSettingsTBLBindingSource.DataMember = "SMSSettingsTBL"
        Me.SMSSettingsTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.SMSSettingsTBLTableAdapter.ClearBeforeFill = True
        '
        'TaxCategoryHeadBindingSource
        '
        Me.TaxCategoryHeadBindingSource.DataMember = "TaxCategoryHead"
        Me.TaxCategoryHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.TaxCategoryHeadTableAdapter.ClearBeforeFill = True
        '
        'CurrencyHeadBindingSource
        '
        Me.CurrencyHeadBindingSource.DataMember = "CurrencyHead"
        Me.CurrencyHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.CurrencyHeadTableAdapter.ClearBeforeFill = True
        '
        'AccountGroupHeadBindingSource
        '
        Me.AccountGroupHeadBindingSource.DataMember = "AccountGroupHead"
        Me.AccountGroupHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.AccountGroupHeadTableAdapter.ClearBeforeFill = True
        '
        'TaxHeadTblBindingSource
        '
        Me.TaxHeadTblBindingSource.DataMember = "TaxHeadTbl"
        Me.TaxHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.TaxHeadTblTableAdapter.ClearBeforeFill = True
        '
        'LedgerHeadTblBindingSource
        '
        Me.LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.LedgerHeadTblTableAdapter.ClearBeforeFill = True
        '
        'SerialsTBLBindingSource
        '
        Me.SerialsTBLBindingSource.DataMember = "SerialsTBL"
        Me.SerialsTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.SerialsTBLTableAdapter.ClearBeforeFill = True
        '
        'ItemHeadSettingsBindingSource
        '
        Me.ItemHeadSettingsBindingSource.DataMember = "ItemHeadSettings"
        Me.ItemHeadSettingsBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.ItemHeadSettingsTableAdapter.ClearBeforeFill = True
        '
        'SerialsLedTBLBindingSource
        '
        Me.SerialsLedTBLBindingSource.DataMember = "SerialsLedTBL"
        Me.SerialsLedTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.SerialsLedTBLTableAdapter.ClearBeforeFill = True
        '
        'VoucherNamesTBLBindingSource
        '
        Me.VoucherNamesTBLBindingSource.DataMember = "VoucherNamesTBL"
        Me.VoucherNamesTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.VoucherNamesTBLTableAdapter.ClearBeforeFill = True
        '
        'SectionsTBLBindingSource
        '
        Me.SectionsTBLBindingSource.DataMember = "SectionsTBL"
        Me.SectionsTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.SectionsTBLTableAdapter.ClearBeforeFill = True
        '
        'ProjectLabelsTBLBindingSource
        '
        Me.ProjectLabelsTBLBindingSource.DataMember = "ProjectLabelsTBL"
        Me.ProjectLabelsTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.ProjectLabelsTBLTableAdapter.ClearBeforeFill = True
        '
        'VCRefHeadBindingSource
        '
        Me.VCRefHeadBindingSource.DataMember = "VCRefHead"
        Me.VCRefHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.VCRefHeadTableAdapter.ClearBeforeFill = True
        '
        'CLTraSingleRptBindingSource
        '
        Me.CLTraSingleRptBindingSource.DataMember = "CLTraSingleRpt"
        Me.CLTraSingleRptBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.CLTraSingleRptTableAdapter.ClearBeforeFill = True
        '
        'CLTraItmRptBindingSource
        '
        Me.CLTraItmRptBindingSource.DataMember = "CLTraItmRpt"
        Me.CLTraItmRptBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.CLTraItmRptTableAdapter.ClearBeforeFill = True
        '
        'StkRptWidthRpBindingSource
        '
        Me.StkRptWidthRpBindingSource.DataMember = "StkRptWidthRp"
        Me.StkRptWidthRpBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.StkRptWidthRpTableAdapter.ClearBeforeFill = True
        '
        'InquiryStatusTblBindingSource
        '
        Me.InquiryStatusTblBindingSource.DataMember = "InquiryStatusTbl"
        Me.InquiryStatusTblBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.InquiryStatusTblTableAdapter.ClearBeforeFill = True
        '
        'BatchAutoGenBindingSource
        '
        Me.BatchAutoGenBindingSource.DataMember = "BatchAutoGen"
        Me.BatchAutoGenBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.BatchAutoGenTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.VoucherSettingTBLTableAdapter = Me.VoucherSettingTBLTableAdapter
        Me.TableAdapterManager.BranchHeadTblTableAdapter = Me.BranchHeadTblTableAdapter
        Me.TableAdapterManager.UserAcc2TableAdapter = Me.UserAcc2TableAdapter
        Me.TableAdapterManager.UsrPrmissTableAdapter = Me.UsrPrmissTableAdapter
        Me.TableAdapterManager.DBverTBLTableAdapter = Me.DBverTBLTableAdapter
        Me.TableAdapterManager.StockLocationHeadTableAdapter = Me.StockLocationHeadTableAdapter
        Me.TableAdapterManager.AreaPartyTBLTableAdapter = Me.AreaPartyTBLTableAdapter
        Me.TableAdapterManager.DataEntryUpdTableAdapter = Me.DataEntryUpdTableAdapter
        Me.TableAdapterManager.SMSSettingsTBLTableAdapter = Me.SMSSettingsTBLTableAdapter
        Me.TableAdapterManager.TaxCategoryHeadTableAdapter = Me.TaxCategoryHeadTableAdapter
        Me.TableAdapterManager.CurrencyHeadTableAdapter = Me.CurrencyHeadTableAdapter
        Me.TableAdapterManager.AccountGroupHeadTableAdapter = Me.AccountGroupHeadTableAdapter
        Me.TableAdapterManager.TaxHeadTblTableAdapter = Me.TaxHeadTblTableAdapter
        Me.TableAdapterManager.LedgerHeadTblTableAdapter = Me.LedgerHeadTblTableAdapter
        Me.TableAdapterManager.SerialsTBLTableAdapter = Me.SerialsTBLTableAdapter
        Me.TableAdapterManager.ItemHeadSettingsTableAdapter = Me.ItemHeadSettingsTableAdapter
        Me.TableAdapterManager.SerialsLedTBLTableAdapter = Me.SerialsLedTBLTableAdapter
        Me.TableAdapterManager.VoucherNamesTBLTableAdapter = Me.VoucherNamesTBLTableAdapter
        Me.TableAdapterManager.SectionsTBLTableAdapter = Me.SectionsTBLTableAdapter
        Me.TableAdapterManager.ProjectLabelsTBLTableAdapter = Me.ProjectLabelsTBLTableAdapter
        Me.TableAdapterManager.VCRefHeadTableAdapter = Me.VCRefHeadTableAdapter
        Me.TableAdapterManager.CLTraSingleRptTableAdapter = Me.CLTraSingleRptTableAdapter
        Me.TableAdapterManager.CLTraItmRptTableAdapter = Me.CLTraItmRptTableAdapter
        Me.TableAdapterManager.StkRptWidthRpTableAdapter = Me.StkRptWidthRpTableAdapter
        Me.TableAdapterManager.InquiryStatusTblTableAdapter = Me.InquiryStatusTblTableAdapter
        Me.TableAdapterManager.BatchAutoGenTableAdapter = Me.BatchAutoGenTableAdapter
        Me.TableAdapterManager.UpdateOrder = DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DBverTBLBindingNavigator
        '
        Me.DBverTBLBindingNavigator.BindingSource = Me.DBverTBLBindingSource
        Me.DBverTBLBindingNavigator.Items.Add(Me.DBverTBLBindingNavigatorSaveItem)
        Me.DBverTBLBindingNavigator.Name = "DBverTBLBindingNavigator"
        Me.DBverTBLBindingNavigatorSaveItem.Name = "DBverTBLBindingNavigatorSaveItem"
        Me.DBverTBLBindingNavigatorSaveItem.Text = "Save Data"
        '
        'VoucherNamesTBLDataGridView
        '
        Me.VoucherNamesTBLDataGridView.AllowUserToAddRows = False
        Me.VoucherNamesTBLDataGridView.AutoGenerateColumns = False
        Me.VoucherNamesTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VoucherNamesTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.VoucherNamesTBLDataGridViewSMSVCIDColumn, Me.VoucherNamesTBLDataGridViewVoucherNameColumn, Me.VoucherNamesTBLDataGridViewVcTypeColumn, Me.VoucherNamesTBLDataGridViewVoucherTypeVCColumn})
        Me.VoucherNamesTBLDataGridView.DataSource = Me.VoucherNamesTBLBindingSource
        Me.VoucherNamesTBLDataGridView.Name = "VoucherNamesTBLDataGridView"
        Me.VoucherNamesTBLDataGridView.Size = New System.Drawing.Size(240, 150)
        Me.VoucherNamesTBLDataGridViewSMSVCIDColumn.DataPropertyName = "SMSVCID"
        Me.VoucherNamesTBLDataGridViewSMSVCIDColumn.HeaderText = "SMSVCID"
        Me.VoucherNamesTBLDataGridViewSMSVCIDColumn.Name = "VoucherNamesTBLDataGridViewSMSVCIDColumn"
        Me.VoucherNamesTBLDataGridViewVoucherNameColumn.DataPropertyName = "VoucherName"
        Me.VoucherNamesTBLDataGridViewVoucherNameColumn.HeaderText = "VoucherName"
        Me.VoucherNamesTBLDataGridViewVoucherNameColumn.Name = "VoucherNamesTBLDataGridViewVoucherNameColumn"
        Me.VoucherNamesTBLDataGridViewVcTypeColumn.DataPropertyName = "VcType"
        Me.VoucherNamesTBLDataGridViewVcTypeColumn.HeaderText = "VcType"
        Me.VoucherNamesTBLDataGridViewVcTypeColumn.Name = "VoucherNamesTBLDataGridViewVcTypeColumn"
        Me.VoucherNamesTBLDataGridViewVoucherTypeVCColumn.DataPropertyName = "VoucherTypeVC"
        Me.VoucherNamesTBLDataGridViewVoucherTypeVCColumn.HeaderText = "VoucherTypeVC"
        Me.VoucherNamesTBLDataGridViewVoucherTypeVCColumn.Name = "VoucherNamesTBLDataGridViewVoucherTypeVCColumn"
        '
        'SectionsTBLDataGridView
        '
        Me.SectionsTBLDataGridView.AllowUserToAddRows = False
        Me.SectionsTBLDataGridView.AutoGenerateColumns = False
        Me.SectionsTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SectionsTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SectionsTBLDataGridViewSectIDColumn, Me.SectionsTBLDataGridViewSectionNameColumn})
        Me.SectionsTBLDataGridView.DataSource = Me.SectionsTBLBindingSource
        Me.SectionsTBLDataGridView.Name = "SectionsTBLDataGridView"
        Me.SectionsTBLDataGridView.Size = New System.Drawing.Size(240, 150)
        Me.SectionsTBLDataGridViewSectIDColumn.DataPropertyName = "SectID"
        Me.SectionsTBLDataGridViewSectIDColumn.HeaderText = "SectID"
        Me.SectionsTBLDataGridViewSectIDColumn.Name = "SectionsTBLDataGridViewSectIDColumn"
        Me.SectionsTBLDataGridViewSectionNameColumn.DataPropertyName = "SectionName"
        Me.SectionsTBLDataGridViewSectionNameColumn.HeaderText = "SectionName"
        Me.SectionsTBLDataGridViewSectionNameColumn.Name = "SectionsTBLDataGridViewSectionNameColumn"
        '
        'ProjectLabelsTBLDataGridView
        '
        Me.ProjectLabelsTBLDataGridView.AllowUserToAddRows = False
        Me.ProjectLabelsTBLDataGridView.AutoGenerateColumns = False
        Me.ProjectLabelsTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ProjectLabelsTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProjectLabelsTBLDataGridViewPrCsIDColumn, Me.ProjectLabelsTBLDataGridViewPrSerialNumberColumn, Me.ProjectLabelsTBLDataGridViewPrDescriptionColumn, Me.ProjectLabelsTBLDataGridViewPrCustomerNameColumn, Me.ProjectLabelsTBLDataGridViewPrCustomerContactColumn, Me.ProjectLabelsTBLDataGridViewPrCustomerAddressColumn, Me.ProjectLabelsTBLDataGridViewPrJobLocationColumn, Me.ProjectLabelsTBLDataGridViewPrStartDateColumn, Me.ProjectLabelsTBLDataGridViewPrEndDateColumn, Me.ProjectLabelsTBLDataGridViewPrReferanceColumn, Me.ProjectLabelsTBLDataGridViewPrSupervisorColumn, Me.ProjectLabelsTBLDataGridViewPrAssignedPersonColumn, Me.ProjectLabelsTBLDataGridViewPrEstAmtColumn, Me.ProjectLabelsTBLDataGridViewPrNotesColumn, Me.ProjectLabelsTBLDataGridViewPrCustom1Column, Me.ProjectLabelsTBLDataGridViewPrCustom2Column, Me.ProjectLabelsTBLDataGridViewPrCustom3Column, Me.ProjectLabelsTBLDataGridViewPrCustom4Column, Me.ProjectLabelsTBLDataGridViewPrCustom5Column})
        Me.ProjectLabelsTBLDataGridView.DataSource = Me.ProjectLabelsTBLBindingSource
        Me.ProjectLabelsTBLDataGridView.Name = "ProjectLabelsTBLDataGridView"
        Me.ProjectLabelsTBLDataGridView.Size = New System.Drawing.Size(240, 150)
        Me.ProjectLabelsTBLDataGridViewPrCsIDColumn.DataPropertyName = "PrCsID"
        Me.ProjectLabelsTBLDataGridViewPrCsIDColumn.HeaderText = "PrCsID"
        Me.ProjectLabelsTBLDataGridViewPrCsIDColumn.Name = "ProjectLabelsTBLDataGridViewPrCsIDColumn"
        Me.ProjectLabelsTBLDataGridViewPrSerialNumberColumn.DataPropertyName = "PrSerialNumber"
        Me.ProjectLabelsTBLDataGridViewPrSerialNumberColumn.HeaderText = "PrSerialNumber"
        Me.ProjectLabelsTBLDataGridViewPrSerialNumberColumn.Name = "ProjectLabelsTBLDataGridViewPrSerialNumberColumn"
        Me.ProjectLabelsTBLDataGridViewPrDescriptionColumn.DataPropertyName = "PrDescription"
        Me.ProjectLabelsTBLDataGridViewPrDescriptionColumn.HeaderText = "PrDescription"
        Me.ProjectLabelsTBLDataGridViewPrDescriptionColumn.Name = "ProjectLabelsTBLDataGridViewPrDescriptionColumn"
        Me.ProjectLabelsTBLDataGridViewPrCustomerNameColumn.DataPropertyName = "PrCustomerName"
        Me.ProjectLabelsTBLDataGridViewPrCustomerNameColumn.HeaderText = "PrCustomerName"
        Me.ProjectLabelsTBLDataGridViewPrCustomerNameColumn.Name = "ProjectLabelsTBLDataGridViewPrCustomerNameColumn"
        Me.ProjectLabelsTBLDataGridViewPrCustomerContactColumn.DataPropertyName = "PrCustomerContact"
        Me.ProjectLabelsTBLDataGridViewPrCustomerContactColumn.HeaderText = "PrCustomerContact"
        Me.ProjectLabelsTBLDataGridViewPrCustomerContactColumn.Name = "ProjectLabelsTBLDataGridViewPrCustomerContactColumn"
        Me.ProjectLabelsTBLDataGridViewPrCustomerAddressColumn.DataPropertyName = "PrCustomerAddress"
        Me.ProjectLabelsTBLDataGridViewPrCustomerAddressColumn.HeaderText = "PrCustomerAddress"
        Me.ProjectLabelsTBLDataGridViewPrCustomerAddressColumn.Name = "ProjectLabelsTBLDataGridViewPrCustomerAddressColumn"
        Me.ProjectLabelsTBLDataGridViewPrJobLocationColumn.DataPropertyName = "PrJobLocation"
        Me.ProjectLabelsTBLDataGridViewPrJobLocationColumn.HeaderText = "PrJobLocation"
        Me.ProjectLabelsTBLDataGridViewPrJobLocationColumn.Name = "ProjectLabelsTBLDataGridViewPrJobLocationColumn"
        Me.ProjectLabelsTBLDataGridViewPrStartDateColumn.DataPropertyName = "PrStartDate"
        Me.ProjectLabelsTBLDataGridViewPrStartDateColumn.HeaderText = "PrStartDate"
        Me.ProjectLabelsTBLDataGridViewPrStartDateColumn.Name = "ProjectLabelsTBLDataGridViewPrStartDateColumn"
        Me.ProjectLabelsTBLDataGridViewPrEndDateColumn.DataPropertyName = "PrEndDate"
        Me.ProjectLabelsTBLDataGridViewPrEndDateColumn.HeaderText = "PrEndDate"
        Me.ProjectLabelsTBLDataGridViewPrEndDateColumn.Name = "ProjectLabelsTBLDataGridViewPrEndDateColumn"
        Me.ProjectLabelsTBLDataGridViewPrReferanceColumn.DataPropertyName = "PrReferance"
        Me.ProjectLabelsTBLDataGridViewPrReferanceColumn.HeaderText = "PrReferance"
        Me.ProjectLabelsTBLDataGridViewPrReferanceColumn.Name = "ProjectLabelsTBLDataGridViewPrReferanceColumn"
        Me.ProjectLabelsTBLDataGridViewPrSupervisorColumn.DataPropertyName = "PrSupervisor"
        Me.ProjectLabelsTBLDataGridViewPrSupervisorColumn.HeaderText = "PrSupervisor"
        Me.ProjectLabelsTBLDataGridViewPrSupervisorColumn.Name = "ProjectLabelsTBLDataGridViewPrSupervisorColumn"
        Me.ProjectLabelsTBLDataGridViewPrAssignedPersonColumn.DataPropertyName = "PrAssignedPerson"
        Me.ProjectLabelsTBLDataGridViewPrAssignedPersonColumn.HeaderText = "PrAssignedPerson"
        Me.ProjectLabelsTBLDataGridViewPrAssignedPersonColumn.Name = "ProjectLabelsTBLDataGridViewPrAssignedPersonColumn"
        Me.ProjectLabelsTBLDataGridViewPrEstAmtColumn.DataPropertyName = "PrEstAmt"
        Me.ProjectLabelsTBLDataGridViewPrEstAmtColumn.HeaderText = "PrEstAmt"
        Me.ProjectLabelsTBLDataGridViewPrEstAmtColumn.Name = "ProjectLabelsTBLDataGridViewPrEstAmtColumn"
        Me.ProjectLabelsTBLDataGridViewPrNotesColumn.DataPropertyName = "PrNotes"
        Me.ProjectLabelsTBLDataGridViewPrNotesColumn.HeaderText = "PrNotes"
        Me.ProjectLabelsTBLDataGridViewPrNotesColumn.Name = "ProjectLabelsTBLDataGridViewPrNotesColumn"
        Me.ProjectLabelsTBLDataGridViewPrCustom1Column.DataPropertyName = "PrCustom1"
        Me.ProjectLabelsTBLDataGridViewPrCustom1Column.HeaderText = "PrCustom1"
        Me.ProjectLabelsTBLDataGridViewPrCustom1Column.Name = "ProjectLabelsTBLDataGridViewPrCustom1Column"
        Me.ProjectLabelsTBLDataGridViewPrCustom2Column.DataPropertyName = "PrCustom2"
        Me.ProjectLabelsTBLDataGridViewPrCustom2Column.HeaderText = "PrCustom2"
        Me.ProjectLabelsTBLDataGridViewPrCustom2Column.Name = "ProjectLabelsTBLDataGridViewPrCustom2Column"
        Me.ProjectLabelsTBLDataGridViewPrCustom3Column.DataPropertyName = "PrCustom3"
        Me.ProjectLabelsTBLDataGridViewPrCustom3Column.HeaderText = "PrCustom3"
        Me.ProjectLabelsTBLDataGridViewPrCustom3Column.Name = "ProjectLabelsTBLDataGridViewPrCustom3Column"
        Me.ProjectLabelsTBLDataGridViewPrCustom4Column.DataPropertyName = "PrCustom4"
        Me.ProjectLabelsTBLDataGridViewPrCustom4Column.HeaderText = "PrCustom4"
        Me.ProjectLabelsTBLDataGridViewPrCustom4Column.Name = "ProjectLabelsTBLDataGridViewPrCustom4Column"
        Me.ProjectLabelsTBLDataGridViewPrCustom5Column.DataPropertyName = "PrCustom5"
        Me.ProjectLabelsTBLDataGridViewPrCustom5Column.HeaderText = "PrCustom5"
        Me.ProjectLabelsTBLDataGridViewPrCustom5Column.Name = "ProjectLabelsTBLDataGridViewPrCustom5Column"
        '
        'VCRefHeadDataGridView
        '
        Me.VCRefHeadDataGridView.AllowUserToAddRows = False
        Me.VCRefHeadDataGridView.AutoGenerateColumns = False
        Me.VCRefHeadDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VCRefHeadDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.VCRefHeadDataGridViewVRIDColumn, Me.VCRefHeadDataGridViewHRef1Column, Me.VCRefHeadDataGridViewHRef2Column, Me.VCRefHeadDataGridViewHRef3Column, Me.VCRefHeadDataGridViewHRef4Column, Me.VCRefHeadDataGridViewHRef5Column, Me.VCRefHeadDataGridViewHRef6Column, Me.VCRefHeadDataGridViewHRef7Column, Me.VCRefHeadDataGridViewHRef8Column, Me.VCRefHeadDataGridViewHRef9Column, Me.VCRefHeadDataGridViewHRef10Column, Me.VCRefHeadDataGridViewRefVoucherColumn})
        Me.VCRefHeadDataGridView.DataSource = Me.VCRefHeadBindingSource
        Me.VCRefHeadDataGridView.Name = "VCRefHeadDataGridView"
        Me.VCRefHeadDataGridView.Size = New System.Drawing.Size(240, 150)
        Me.VCRefHeadDataGridViewVRIDColumn.DataPropertyName = "VRID"
        Me.VCRefHeadDataGridViewVRIDColumn.HeaderText = "VRID"
        Me.VCRefHeadDataGridViewVRIDColumn.Name = "VCRefHeadDataGridViewVRIDColumn"
        Me.VCRefHeadDataGridViewHRef1Column.DataPropertyName = "HRef1"
        Me.VCRefHeadDataGridViewHRef1Column.HeaderText = "HRef1"
        Me.VCRefHeadDataGridViewHRef1Column.Name = "VCRefHeadDataGridViewHRef1Column"
        Me.VCRefHeadDataGridViewHRef2Column.DataPropertyName = "HRef2"
        Me.VCRefHeadDataGridViewHRef2Column.HeaderText = "HRef2"
        Me.VCRefHeadDataGridViewHRef2Column.Name = "VCRefHeadDataGridViewHRef2Column"
        Me.VCRefHeadDataGridViewHRef3Column.DataPropertyName = "HRef3"
        Me.VCRefHeadDataGridViewHRef3Column.HeaderText = "HRef3"
        Me.VCRefHeadDataGridViewHRef3Column.Name = "VCRefHeadDataGridViewHRef3Column"
        Me.VCRefHeadDataGridViewHRef4Column.DataPropertyName = "HRef4"
        Me.VCRefHeadDataGridViewHRef4Column.HeaderText = "HRef4"
        Me.VCRefHeadDataGridViewHRef4Column.Name = "VCRefHeadDataGridViewHRef4Column"
        Me.VCRefHeadDataGridViewHRef5Column.DataPropertyName = "HRef5"
        Me.VCRefHeadDataGridViewHRef5Column.HeaderText = "HRef5"
        Me.VCRefHeadDataGridViewHRef5Column.Name = "VCRefHeadDataGridViewHRef5Column"
        Me.VCRefHeadDataGridViewHRef6Column.DataPropertyName = "HRef6"
        Me.VCRefHeadDataGridViewHRef6Column.HeaderText = "HRef6"
        Me.VCRefHeadDataGridViewHRef6Column.Name = "VCRefHeadDataGridViewHRef6Column"
        Me.VCRefHeadDataGridViewHRef7Column.DataPropertyName = "HRef7"
        Me.VCRefHeadDataGridViewHRef7Column.HeaderText = "HRef7"
        Me.VCRefHeadDataGridViewHRef7Column.Name = "VCRefHeadDataGridViewHRef7Column"
        Me.VCRefHeadDataGridViewHRef8Column.DataPropertyName = "HRef8"
        Me.VCRefHeadDataGridViewHRef8Column.HeaderText = "HRef8"
        Me.VCRefHeadDataGridViewHRef8Column.Name = "VCRefHeadDataGridViewHRef8Column"
        Me.VCRefHeadDataGridViewHRef9Column.DataPropertyName = "HRef9"
        Me.VCRefHeadDataGridViewHRef9Column.HeaderText = "HRef9"
        Me.VCRefHeadDataGridViewHRef9Column.Name = "VCRefHeadDataGridViewHRef9Column"
        Me.VCRefHeadDataGridViewHRef10Column.DataPropertyName = "HRef10"
        Me.VCRefHeadDataGridViewHRef10Column.HeaderText = "HRef10"
        Me.VCRefHeadDataGridViewHRef10Column.Name = "VCRefHeadDataGridViewHRef10Column"
        Me.VCRefHeadDataGridViewRefVoucherColumn.DataPropertyName = "RefVoucher"
        Me.VCRefHeadDataGridViewRefVoucherColumn.HeaderText = "RefVoucher"
        Me.VCRefHeadDataGridViewRefVoucherColumn.Name = "VCRefHeadDataGridViewRefVoucherColumn"
        '
        'CLTraSingleRptDataGridView
        '
        Me.CLTraSingleRptDataGridView.AllowUserToAddRows = False
        Me.CLTraSingleRptDataGridView.AutoGenerateColumns = False
        Me.CLTraSingleRptDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CLTraSingleRptDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CLTraSingleRptDataGridViewCLSRIDColumn, Me.CLTraSingleRptDataGridViewSDateColumn, Me.CLTraSingleRptDataGridViewSVoucherColumn, Me.CLTraSingleRptDataGridViewSVoucherTypeColumn, Me.CLTraSingleRptDataGridViewSBranchColumn, Me.CLTraSingleRptDataGridViewSDestBranchColumn, Me.CLTraSingleRptDataGridViewSInvNoColumn, Me.CLTraSingleRptDataGridViewSPartyColumn, Me.CLTraSingleRptDataGridViewSTaxNoColumn, Me.CLTraSingleRptDataGridViewSReferenceColumn, Me.CLTraSingleRptDataGridViewSPriceListColumn, Me.CLTraSingleRptDataGridViewSEmployeeColumn, Me.CLTraSingleRptDataGridViewSUserColumn, Me.CLTraSingleRptDataGridViewSTotalQtyColumn, Me.CLTraSingleRptDataGridViewSGrandTotalColumn, Me.CLTraSingleRptDataGridViewSDiscountColumn, Me.CLTraSingleRptDataGridViewSTaxableAmtColumn, Me.CLTraSingleRptDataGridViewSNonTaxableAmtColumn, Me.CLTraSingleRptDataGridViewSTaxColumn, Me.CLTraSingleRptDataGridViewSNetAmountColumn, Me.CLTraSingleRptDataGridViewSMOPColumn, Me.CLTraSingleRptDataGridViewSMOPCashACColumn, Me.CLTraSingleRptDataGridViewSMOPCashAmtColumn, Me.CLTraSingleRptDataGridViewSMOPBankACColumn, Me.CLTraSingleRptDataGridViewSMOPBankAmtColumn, Me.CLTraSingleRptDataGridViewSMOPCreditACColumn, Me.CLTraSingleRptDataGridViewSMOPCreditAmtColumn, Me.CLTraSingleRptDataGridViewSExtraAccountColumn, Me.CLTraSingleRptDataGridViewSExtraACDetailsColumn, Me.CLTraSingleRptDataGridViewSExtraAccAmtColumn, Me.CLTraSingleRptDataGridViewSNetMinExtraAccColumn, Me.CLTraSingleRptDataGridViewSNarrationColumn, Me.CLTraSingleRptDataGridViewSImportingStatusColumn, Me.CLTraSingleRptDataGridViewSSGSTColumn, Me.CLTraSingleRptDataGridViewSCGSTColumn, Me.CLTraSingleRptDataGridViewSIGSTColumn, Me.CLTraSingleRptDataGridViewSCessColumn, Me.CLTraSingleRptDataGridViewSPartyStateColumn, Me.CLTraSingleRptDataGridViewSStateCodeColumn, Me.CLTraSingleRptDataGridViewSTransactionTypeColumn, Me.CLTraSingleRptDataGridViewSBusinessTypeColumn, Me.CLTraSingleRptDataGridViewSPrifitColumn, Me.CLTraSingleRptDataGridViewiSProfitPerColumn, Me.CLTraSingleRptDataGridViewiSFreeQtyColumn, Me.CLTraSingleRptDataGridViewiSFreeAmtColumn})
        Me.CLTraSingleRptDataGridView.DataSource = Me.CLTraSingleRptBindingSource
        Me.CLTraSingleRptDataGridView.Name = "CLTraSingleRptDataGridView"
        Me.CLTraSingleRptDataGridView.Size = New System.Drawing.Size(240, 150)
        Me.CLTraSingleRptDataGridViewCLSRIDColumn.DataPropertyName = "CLSRID"
        Me.CLTraSingleRptDataGridViewCLSRIDColumn.HeaderText = "CLSRID"
        Me.CLTraSingleRptDataGridViewCLSRIDColumn.Name = "CLTraSingleRptDataGridViewCLSRIDColumn"
        Me.CLTraSingleRptDataGridViewSDateColumn.DataPropertyName = "SDate"
        Me.CLTraSingleRptDataGridViewSDateColumn.HeaderText = "SDate"
        Me.CLTraSingleRptDataGridViewSDateColumn.Name = "CLTraSingleRptDataGridViewSDateColumn"
        Me.CLTraSingleRptDataGridViewSVoucherColumn.DataPropertyName = "SVoucher"
        Me.CLTraSingleRptDataGridViewSVoucherColumn.HeaderText = "SVoucher"
        Me.CLTraSingleRptDataGridViewSVoucherColumn.Name = "CLTraSingleRptDataGridViewSVoucherColumn"
        Me.CLTraSingleRptDataGridViewSVoucherTypeColumn.DataPropertyName = "SVoucherType"
        Me.CLTraSingleRptDataGridViewSVoucherTypeColumn.HeaderText = "SVoucherType"
        Me.CLTraSingleRptDataGridViewSVoucherTypeColumn.Name = "CLTraSingleRptDataGridViewSVoucherTypeColumn"
        Me.CLTraSingleRptDataGridViewSBranchColumn.DataPropertyName = "SBranch"
        Me.CLTraSingleRptDataGridViewSBranchColumn.HeaderText = "SBranch"
        Me.CLTraSingleRptDataGridViewSBranchColumn.Name = "CLTraSingleRptDataGridViewSBranchColumn"
        Me.CLTraSingleRptDataGridViewSDestBranchColumn.DataPropertyName = "SDestBranch"
        Me.CLTraSingleRptDataGridViewSDestBranchColumn.HeaderText = "SDestBranch"
        Me.CLTraSingleRptDataGridViewSDestBranchColumn.Name = "CLTraSingleRptDataGridViewSDestBranchColumn"
        Me.CLTraSingleRptDataGridViewSInvNoColumn.DataPropertyName = "SInvNo"
        Me.CLTraSingleRptDataGridViewSInvNoColumn.HeaderText = "SInvNo"
        Me.CLTraSingleRptDataGridViewSInvNoColumn.Name = "CLTraSingleRptDataGridViewSInvNoColumn"
        Me.CLTraSingleRptDataGridViewSPartyColumn.DataPropertyName = "SParty"
        Me.CLTraSingleRptDataGridViewSPartyColumn.HeaderText = "SParty"
        Me.CLTraSingleRptDataGridViewSPartyColumn.Name = "CLTraSingleRptDataGridViewSPartyColumn"
        Me.CLTraSingleRptDataGridViewSTaxNoColumn.DataPropertyName = "STaxNo"
        Me.CLTraSingleRptDataGridViewSTaxNoColumn.HeaderText = "STaxNo"
        Me.CLTraSingleRptDataGridViewSTaxNoColumn.Name = "CLTraSingleRptDataGridViewSTaxNoColumn"
        Me.CLTraSingleRptDataGridViewSReferenceColumn.DataPropertyName = "SReference"
        Me.CLTraSingleRptDataGridViewSReferenceColumn.HeaderText = "SReference"
        Me.CLTraSingleRptDataGridViewSReferenceColumn.Name = "CLTraSingleRptDataGridViewSReferenceColumn"
        Me.CLTraSingleRptDataGridViewSPriceListColumn.DataPropertyName = "SPriceList"
        Me.CLTraSingleRptDataGridViewSPriceListColumn.HeaderText = "SPriceList"
        Me.CLTraSingleRptDataGridViewSPriceListColumn.Name = "CLTraSingleRptDataGridViewSPriceListColumn"
        Me.CLTraSingleRptDataGridViewSEmployeeColumn.DataPropertyName = "SEmployee"
        Me.CLTraSingleRptDataGridViewSEmployeeColumn.HeaderText = "SEmployee"
        Me.CLTraSingleRptDataGridViewSEmployeeColumn.Name = "CLTraSingleRptDataGridViewSEmployeeColumn"
        Me.CLTraSingleRptDataGridViewSUserColumn.DataPropertyName = "SUser"
        Me.CLTraSingleRptDataGridViewSUserColumn.HeaderText = "SUser"
        Me.CLTraSingleRptDataGridViewSUserColumn.Name = "CLTraSingleRptDataGridViewSUserColumn"
        Me.CLTraSingleRptDataGridViewSTotalQtyColumn.DataPropertyName = "STotalQty"
        Me.CLTraSingleRptDataGridViewSTotalQtyColumn.HeaderText = "STotalQty"
        Me.CLTraSingleRptDataGridViewSTotalQtyColumn.Name = "CLTraSingleRptDataGridViewSTotalQtyColumn"
        Me.CLTraSingleRptDataGridViewSGrandTotalColumn.DataPropertyName = "SGrandTotal"
        Me.CLTraSingleRptDataGridViewSGrandTotalColumn.HeaderText = "SGrandTotal"
        Me.CLTraSingleRptDataGridViewSGrandTotalColumn.Name = "CLTraSingleRptDataGridViewSGrandTotalColumn"
        Me.CLTraSingleRptDataGridViewSDiscountColumn.DataPropertyName = "SDiscount"
        Me.CLTraSingleRptDataGridViewSDiscountColumn.HeaderText = "SDiscount"
        Me.CLTraSingleRptDataGridViewSDiscountColumn.Name = "CLTraSingleRptDataGridViewSDiscountColumn"
        Me.CLTraSingleRptDataGridViewSTaxableAmtColumn.DataPropertyName = "STaxableAmt"
        Me.CLTraSingleRptDataGridViewSTaxableAmtColumn.HeaderText = "STaxableAmt"
        Me.CLTraSingleRptDataGridViewSTaxableAmtColumn.Name = "CLTraSingleRptDataGridViewSTaxableAmtColumn"
        Me.CLTraSingleRptDataGridViewSNonTaxableAmtColumn.DataPropertyName = "SNonTaxableAmt"
        Me.CLTraSingleRptDataGridViewSNonTaxableAmtColumn.HeaderText = "SNonTaxableAmt"
        Me.CLTraSingleRptDataGridViewSNonTaxableAmtColumn.Name = "CLTraSingleRptDataGridViewSNonTaxableAmtColumn"
        Me.CLTraSingleRptDataGridViewSTaxColumn.DataPropertyName = "STax"
        Me.CLTraSingleRptDataGridViewSTaxColumn.HeaderText = "STax"
        Me.CLTraSingleRptDataGridViewSTaxColumn.Name = "CLTraSingleRptDataGridViewSTaxColumn"
        Me.CLTraSingleRptDataGridViewSNetAmountColumn.DataPropertyName = "SNetAmount"
        Me.CLTraSingleRptDataGridViewSNetAmountColumn.HeaderText = "SNetAmount"
        Me.CLTraSingleRptDataGridViewSNetAmountColumn.Name = "CLTraSingleRptDataGridViewSNetAmountColumn"
        Me.CLTraSingleRptDataGridViewSMOPColumn.DataPropertyName = "SMOP"
        Me.CLTraSingleRptDataGridViewSMOPColumn.HeaderText = "SMOP"
        Me.CLTraSingleRptDataGridViewSMOPColumn.Name = "CLTraSingleRptDataGridViewSMOPColumn"
        Me.CLTraSingleRptDataGridViewSMOPCashACColumn.DataPropertyName = "SMOPCashAC"
        Me.CLTraSingleRptDataGridViewSMOPCashACColumn.HeaderText = "SMOPCashAC"
        Me.CLTraSingleRptDataGridViewSMOPCashACColumn.Name = "CLTraSingleRptDataGridViewSMOPCashACColumn"
        Me.CLTraSingleRptDataGridViewSMOPCashAmtColumn.DataPropertyName = "SMOPCashAmt"
        Me.CLTraSingleRptDataGridViewSMOPCashAmtColumn.HeaderText = "SMOPCashAmt"
        Me.CLTraSingleRptDataGridViewSMOPCashAmtColumn.Name = "CLTraSingleRptDataGridViewSMOPCashAmtColumn"
        Me.CLTraSingleRptDataGridViewSMOPBankACColumn.DataPropertyName = "SMOPBankAC"
        Me.CLTraSingleRptDataGridViewSMOPBankACColumn.HeaderText = "SMOPBankAC"
        Me.CLTraSingleRptDataGridViewSMOPBankACColumn.Name = "CLTraSingleRptDataGridViewSMOPBankACColumn"
        Me.CLTraSingleRptDataGridViewSMOPBankAmtColumn.DataPropertyName = "SMOPBankAmt"
        Me.CLTraSingleRptDataGridViewSMOPBankAmtColumn.HeaderText = "SMOPBankAmt"
        Me.CLTraSingleRptDataGridViewSMOPBankAmtColumn.Name = "CLTraSingleRptDataGridViewSMOPBankAmtColumn"
        Me.CLTraSingleRptDataGridViewSMOPCreditACColumn.DataPropertyName = "SMOPCreditAC"
        Me.CLTraSingleRptDataGridViewSMOPCreditACColumn.HeaderText = "SMOPCreditAC"
        Me.CLTraSingleRptDataGridViewSMOPCreditACColumn.Name = "CLTraSingleRptDataGridViewSMOPCreditACColumn"
        Me.CLTraSingleRptDataGridViewSMOPCreditAmtColumn.DataPropertyName = "SMOPCreditAmt"
        Me.CLTraSingleRptDataGridViewSMOPCreditAmtColumn.HeaderText = "SMOPCreditAmt"
        Me.CLTraSingleRptDataGridViewSMOPCreditAmtColumn.Name = "CLTraSingleRptDataGridViewSMOPCreditAmtColumn"
        Me.CLTraSingleRptDataGridViewSExtraAccountColumn.DataPropertyName = "SExtraAccount"
        Me.CLTraSingleRptDataGridViewSExtraAccountColumn.HeaderText = "SExtraAccount"
        Me.CLTraSingleRptDataGridViewSExtraAccountColumn.Name = "CLTraSingleRptDataGridViewSExtraAccountColumn"
        Me.CLTraSingleRptDataGridViewSExtraACDetailsColumn.DataPropertyName = "SExtraACDetails"
        Me.CLTraSingleRptDataGridViewSExtraACDetailsColumn.HeaderText = "SExtraACDetails"
        Me.CLTraSingleRptDataGridViewSExtraACDetailsColumn.Name = "CLTraSingleRptDataGridViewSExtraACDetailsColumn"
        Me.CLTraSingleRptDataGridViewSExtraAccAmtColumn.DataPropertyName = "SExtraAccAmt"
        Me.CLTraSingleRptDataGridViewSExtraAccAmtColumn.HeaderText = "SExtraAccAmt"
        Me.CLTraSingleRptDataGridViewSExtraAccAmtColumn.Name = "CLTraSingleRptDataGridViewSExtraAccAmtColumn"
        Me.CLTraSingleRptDataGridViewSNetMinExtraAccColumn.DataPropertyName = "SNetMinExtraAcc"
        Me.CLTraSingleRptDataGridViewSNetMinExtraAccColumn.HeaderText = "SNetMinExtraAcc"
        Me.CLTraSingleRptDataGridViewSNetMinExtraAccColumn.Name = "CLTraSingleRptDataGridViewSNetMinExtraAccColumn"
        Me.CLTraSingleRptDataGridViewSNarrationColumn.DataPropertyName = "SNarration"
        Me.CLTraSingleRptDataGridViewSNarrationColumn.HeaderText = "SNarration"
        Me.CLTraSingleRptDataGridViewSNarrationColumn.Name = "CLTraSingleRptDataGridViewSNarrationColumn"
        Me.CLTraSingleRptDataGridViewSImportingStatusColumn.DataPropertyName = "SImportingStatus"
        Me.CLTraSingleRptDataGridViewSImportingStatusColumn.HeaderText = "SImportingStatus"
        Me.CLTraSingleRptDataGridViewSImportingStatusColumn.Name = "CLTraSingleRptDataGridViewSImportingStatusColumn"
        Me.CLTraSingleRptDataGridViewSSGSTColumn.DataPropertyName = "SSGST"
        Me.CLTraSingleRptDataGridViewSSGSTColumn.HeaderText = "SSGST"
        Me.CLTraSingleRptDataGridViewSSGSTColumn.Name = "CLTraSingleRptDataGridViewSSGSTColumn"
        Me.CLTraSingleRptDataGridViewSCGSTColumn.DataPropertyName = "SCGST"
        Me.CLTraSingleRptDataGridViewSCGSTColumn.HeaderText = "SCGST"
        Me.CLTraSingleRptDataGridViewSCGSTColumn.Name = "CLTraSingleRptDataGridViewSCGSTColumn"
        Me.CLTraSingleRptDataGridViewSIGSTColumn.DataPropertyName = "SIGST"
        Me.CLTraSingleRptDataGridViewSIGSTColumn.HeaderText = "SIGST"
        Me.CLTraSingleRptDataGridViewSIGSTColumn.Name = "CLTraSingleRptDataGridViewSIGSTColumn"
        Me.CLTraSingleRptDataGridViewSCessColumn.DataPropertyName = "SCess"
        Me.CLTraSingleRptDataGridViewSCessColumn.HeaderText = "SCess"
        Me.CLTraSingleRptDataGridViewSCessColumn.Name = "CLTraSingleRptDataGridViewSCessColumn"
        Me.CLTraSingleRptDataGridViewSPartyStateColumn.DataPropertyName = "SPartyState"
        Me.CLTraSingleRptDataGridViewSPartyStateColumn.HeaderText = "SPartyState"
        Me.CLTraSingleRptDataGridViewSPartyStateColumn.Name = "CLTraSingleRptDataGridViewSPartyStateColumn"
        Me.CLTraSingleRptDataGridViewSStateCodeColumn.DataPropertyName = "SStateCode"
        Me.CLTraSingleRptDataGridViewSStateCodeColumn.HeaderText = "SStateCode"
        Me.CLTraSingleRptDataGridViewSStateCodeColumn.Name = "CLTraSingleRptDataGridViewSStateCodeColumn"
        Me.CLTraSingleRptDataGridViewSTransactionTypeColumn.DataPropertyName = "STransactionType"
        Me.CLTraSingleRptDataGridViewSTransactionTypeColumn.HeaderText = "STransactionType"
        Me.CLTraSingleRptDataGridViewSTransactionTypeColumn.Name = "CLTraSingleRptDataGridViewSTransactionTypeColumn"
        Me.CLTraSingleRptDataGridViewSBusinessTypeColumn.DataPropertyName = "SBusinessType"
        Me.CLTraSingleRptDataGridViewSBusinessTypeColumn.HeaderText = "SBusinessType"
        Me.CLTraSingleRptDataGridViewSBusinessTypeColumn.Name = "CLTraSingleRptDataGridViewSBusinessTypeColumn"
        Me.CLTraSingleRptDataGridViewSPrifitColumn.DataPropertyName = "SPrifit"
        Me.CLTraSingleRptDataGridViewSPrifitColumn.HeaderText = "SPrifit"
        Me.CLTraSingleRptDataGridViewSPrifitColumn.Name = "CLTraSingleRptDataGridViewSPrifitColumn"
        Me.CLTraSingleRptDataGridViewiSProfitPerColumn.DataPropertyName = "iSProfitPer"
        Me.CLTraSingleRptDataGridViewiSProfitPerColumn.HeaderText = "iSProfitPer"
        Me.CLTraSingleRptDataGridViewiSProfitPerColumn.Name = "CLTraSingleRptDataGridViewiSProfitPerColumn"
        Me.CLTraSingleRptDataGridViewiSFreeQtyColumn.DataPropertyName = "iSFreeQty"
        Me.CLTraSingleRptDataGridViewiSFreeQtyColumn.HeaderText = "iSFreeQty"
        Me.CLTraSingleRptDataGridViewiSFreeQtyColumn.Name = "CLTraSingleRptDataGridViewiSFreeQtyColumn"
        Me.CLTraSingleRptDataGridViewiSFreeAmtColumn.DataPropertyName = "iSFreeAmt"
        Me.CLTraSingleRptDataGridViewiSFreeAmtColumn.HeaderText = "iSFreeAmt"
        Me.CLTraSingleRptDataGridViewiSFreeAmtColumn.Name = "CLTraSingleRptDataGridViewiSFreeAmtColumn"
        '
        'StockLocationHeadDataGridView
        '
        Me.StockLocationHeadDataGridView.AllowUserToAddRows = False
        Me.StockLocationHeadDataGridView.AutoGenerateColumns = False
        Me.StockLocationHeadDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.StockLocationHeadDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StockLocationHeadDataGridViewLocIDColumn, Me.StockLocationHeadDataGridViewStockLocBranchColumn, Me.StockLocationHeadDataGridViewStockLocationNameColumn, Me.StockLocationHeadDataGridViewStockLocationQtyColumn, Me.StockLocationHeadDataGridViewLocationStkINColumn, Me.StockLocationHeadDataGridViewLocationStkOUTColumn})
        Me.StockLocationHeadDataGridView.DataSource = Me.StockLocationHeadBindingSource
        Me.StockLocationHeadDataGridView.Name = "StockLocationHeadDataGridView"
        Me.StockLocationHeadDataGridView.Size = New System.Drawing.Size(240, 150)
        Me.StockLocationHeadDataGridViewLocIDColumn.DataPropertyName = "LocID"
        Me.StockLocationHeadDataGridViewLocIDColumn.HeaderText = "LocID"
        Me.StockLocationHeadDataGridViewLocIDColumn.Name = "StockLocationHeadDataGridViewLocIDColumn"
        Me.StockLocationHeadDataGridViewStockLocBranchColumn.DataPropertyName = "StockLocBranch"
        Me.StockLocationHeadDataGridViewStockLocBranchColumn.HeaderText = "StockLocBranch"
        Me.StockLocationHeadDataGridViewStockLocBranchColumn.Name = "StockLocationHeadDataGridViewStockLocBranchColumn"
        Me.StockLocationHeadDataGridViewStockLocationNameColumn.DataPropertyName = "StockLocationName"
        Me.StockLocationHeadDataGridViewStockLocationNameColumn.HeaderText = "StockLocationName"
        Me.StockLocationHeadDataGridViewStockLocationNameColumn.Name = "StockLocationHeadDataGridViewStockLocationNameColumn"
        Me.StockLocationHeadDataGridViewStockLocationQtyColumn.DataPropertyName = "StockLocationQty"
        Me.StockLocationHeadDataGridViewStockLocationQtyColumn.HeaderText = "StockLocationQty"
        Me.StockLocationHeadDataGridViewStockLocationQtyColumn.Name = "StockLocationHeadDataGridViewStockLocationQtyColumn"
        Me.StockLocationHeadDataGridViewLocationStkINColumn.DataPropertyName = "LocationStkIN"
        Me.StockLocationHeadDataGridViewLocationStkINColumn.HeaderText = "LocationStkIN"
        Me.StockLocationHeadDataGridViewLocationStkINColumn.Name = "StockLocationHeadDataGridViewLocationStkINColumn"
        Me.StockLocationHeadDataGridViewLocationStkOUTColumn.DataPropertyName = "LocationStkOUT"
        Me.StockLocationHeadDataGridViewLocationStkOUTColumn.HeaderText = "LocationStkOUT"
        Me.StockLocationHeadDataGridViewLocationStkOUTColumn.Name = "StockLocationHeadDataGridViewLocationStkOUTColumn"
        '
        'SMSSettingsTBLDataGridView
        '
        Me.SMSSettingsTBLDataGridView.AllowUserToAddRows = False
        Me.SMSSettingsTBLDataGridView.AutoGenerateColumns = False
        Me.SMSSettingsTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SMSSettingsTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SMSSettingsTBLDataGridViewSMSSetIDColumn, Me.SMSSettingsTBLDataGridViewSMSSetWebsiteColumn, Me.SMSSettingsTBLDataGridViewSMSSetAPI1Column, Me.SMSSettingsTBLDataGridViewSMSSetUserNameColumn, Me.SMSSettingsTBLDataGridViewSMSSetAPI2Column, Me.SMSSettingsTBLDataGridViewSMSSetPasswordColumn, Me.SMSSettingsTBLDataGridViewSMSSetAPI3Column, Me.SMSSettingsTBLDataGridViewSMSSetSMSTxtColumn, Me.SMSSettingsTBLDataGridViewSMSSetAPI4Column, Me.SMSSettingsTBLDataGridViewSMSSetMobNoColumn, Me.SMSSettingsTBLDataGridViewSMSSetAPI5Column, Me.SMSSettingsTBLDataGridViewSMSSettCountryCodeColumn, Me.SMSSettingsTBLDataGridViewSMSSenderColumn, Me.SMSSettingsTBLDataGridViewSMSSenderCodeColumn})
        Me.SMSSettingsTBLDataGridView.DataSource = Me.SMSSettingsTBLBindingSource
        Me.SMSSettingsTBLDataGridView.Name = "SMSSettingsTBLDataGridView"
        Me.SMSSettingsTBLDataGridView.Size = New System.Drawing.Size(240, 150)
        Me.SMSSettingsTBLDataGridViewSMSSetIDColumn.DataPropertyName = "SMSSetID"
        Me.SMSSettingsTBLDataGridViewSMSSetIDColumn.HeaderText = "SMSSetID"
        Me.SMSSettingsTBLDataGridViewSMSSetIDColumn.Name = "SMSSettingsTBLDataGridViewSMSSetIDColumn"
        Me.SMSSettingsTBLDataGridViewSMSSetWebsiteColumn.DataPropertyName = "SMSSetWebsite"
        Me.SMSSettingsTBLDataGridViewSMSSetWebsiteColumn.HeaderText = "SMSSetWebsite"
        Me.SMSSettingsTBLDataGridViewSMSSetWebsiteColumn.Name = "SMSSettingsTBLDataGridViewSMSSetWebsiteColumn"
        Me.SMSSettingsTBLDataGridViewSMSSetAPI1Column.DataPropertyName = "SMSSetAPI1"
        Me.SMSSettingsTBLDataGridViewSMSSetAPI1Column.HeaderText = "SMSSetAPI1"
        Me.SMSSettingsTBLDataGridViewSMSSetAPI1Column.Name = "SMSSettingsTBLDataGridViewSMSSetAPI1Column"
        Me.SMSSettingsTBLDataGridViewSMSSetUserNameColumn.DataPropertyName = "SMSSetUserName"
        Me.SMSSettingsTBLDataGridViewSMSSetUserNameColumn.HeaderText = "SMSSetUserName"
        Me.SMSSettingsTBLDataGridViewSMSSetUserNameColumn.Name = "SMSSettingsTBLDataGridViewSMSSetUserNameColumn"
        Me.SMSSettingsTBLDataGridViewSMSSetAPI2Column.DataPropertyName = "SMSSetAPI2"
        Me.SMSSettingsTBLDataGridViewSMSSetAPI2Column.HeaderText = "SMSSetAPI2"
        Me.SMSSettingsTBLDataGridViewSMSSetAPI2Column.Name = "SMSSettingsTBLDataGridViewSMSSetAPI2Column"
        Me.SMSSettingsTBLDataGridViewSMSSetPasswordColumn.DataPropertyName = "SMSSetPassword"
        Me.SMSSettingsTBLDataGridViewSMSSetPasswordColumn.HeaderText = "SMSSetPassword"
        Me.SMSSettingsTBLDataGridViewSMSSetPasswordColumn.Name = "SMSSettingsTBLDataGridViewSMSSetPasswordColumn"
        Me.SMSSettingsTBLDataGridViewSMSSetAPI3Column.DataPropertyName = "SMSSetAPI3"
        Me.SMSSettingsTBLDataGridViewSMSSetAPI3Column.HeaderText = "SMSSetAPI3"
        Me.SMSSettingsTBLDataGridViewSMSSetAPI3Column.Name = "SMSSettingsTBLDataGridViewSMSSetAPI3Column"
        Me.SMSSettingsTBLDataGridViewSMSSetSMSTxtColumn.DataPropertyName = "SMSSetSMSTxt"
        Me.SMSSettingsTBLDataGridViewSMSSetSMSTxtColumn.HeaderText = "SMSSetSMSTxt"
        Me.SMSSettingsTBLDataGridViewSMSSetSMSTxtColumn.Name = "SMSSettingsTBLDataGridViewSMSSetSMSTxtColumn"
        Me.SMSSettingsTBLDataGridViewSMSSetAPI4Column.DataPropertyName = "SMSSetAPI4"
        Me.SMSSettingsTBLDataGridViewSMSSetAPI4Column.HeaderText = "SMSSetAPI4"
        Me.SMSSettingsTBLDataGridViewSMSSetAPI4Column.Name = "SMSSettingsTBLDataGridViewSMSSetAPI4Column"
        Me.SMSSettingsTBLDataGridViewSMSSetMobNoColumn.DataPropertyName = "SMSSetMobNo"
        Me.SMSSettingsTBLDataGridViewSMSSetMobNoColumn.HeaderText = "SMSSetMobNo"
        Me.SMSSettingsTBLDataGridViewSMSSetMobNoColumn.Name = "SMSSettingsTBLDataGridViewSMSSetMobNoColumn"
        Me.SMSSettingsTBLDataGridViewSMSSetAPI5Column.DataPropertyName = "SMSSetAPI5"
        Me.SMSSettingsTBLDataGridViewSMSSetAPI5Column.HeaderText = "SMSSetAPI5"
        Me.SMSSettingsTBLDataGridViewSMSSetAPI5Column.Name = "SMSSettingsTBLDataGridViewSMSSetAPI5Column"
        Me.SMSSettingsTBLDataGridViewSMSSettCountryCodeColumn.DataPropertyName = "SMSSettCountryCode"
        Me.SMSSettingsTBLDataGridViewSMSSettCountryCodeColumn.HeaderText = "SMSSettCountryCode"
        Me.SMSSettingsTBLDataGridViewSMSSettCountryCodeColumn.Name = "SMSSettingsTBLDataGridViewSMSSettCountryCodeColumn"
        Me.SMSSettingsTBLDataGridViewSMSSenderColumn.DataPropertyName = "SMSSender"
        Me.SMSSettingsTBLDataGridViewSMSSenderColumn.HeaderText = "SMSSender"
        Me.SMSSettingsTBLDataGridViewSMSSenderColumn.Name = "SMSSettingsTBLDataGridViewSMSSenderColumn"
        Me.SMSSettingsTBLDataGridViewSMSSenderCodeColumn.DataPropertyName = "SMSSenderCode"
        Me.SMSSettingsTBLDataGridViewSMSSenderCodeColumn.HeaderText = "SMSSenderCode"
        Me.SMSSettingsTBLDataGridViewSMSSenderCodeColumn.Name = "SMSSettingsTBLDataGridViewSMSSenderCodeColumn"
        '
        'TaxCategoryHeadDataGridView
        '
        Me.TaxCategoryHeadDataGridView.AllowUserToAddRows = False
        Me.TaxCategoryHeadDataGridView.AutoGenerateColumns = False
        Me.TaxCategoryHeadDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TaxCategoryHeadDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TaxCategoryHeadDataGridViewTAXCatIDColumn, Me.TaxCategoryHeadDataGridViewTAXCatShorNameColumn, Me.TaxCategoryHeadDataGridViewTAXCatDiscriptionColumn, Me.TaxCategoryHeadDataGridViewTAXCatShortNoColumn, Me.TaxCategoryHeadDataGridViewTAXCatCountryColumn, Me.TaxCategoryHeadDataGridViewTAXCATAmountColumn, Me.TaxCategoryHeadDataGridViewTAXCATAdjustmentColumn, Me.TaxCategoryHeadDataGridViewTAXCATVatAmtColumn, Me.TaxCategoryHeadDataGridViewTAXCatSortingColumn})
        Me.TaxCategoryHeadDataGridView.DataSource = Me.TaxCategoryHeadBindingSource
        Me.TaxCategoryHeadDataGridView.Name = "TaxCategoryHeadDataGridView"
        Me.TaxCategoryHeadDataGridView.Size = New System.Drawing.Size(240, 150)
        Me.TaxCategoryHeadDataGridViewTAXCatIDColumn.DataPropertyName = "TAXCatID"
        Me.TaxCategoryHeadDataGridViewTAXCatIDColumn.HeaderText = "TAXCatID"
        Me.TaxCategoryHeadDataGridViewTAXCatIDColumn.Name = "TaxCategoryHeadDataGridViewTAXCatIDColumn"
        Me.TaxCategoryHeadDataGridViewTAXCatShorNameColumn.DataPropertyName = "TAXCatShorName"
        Me.TaxCategoryHeadDataGridViewTAXCatShorNameColumn.HeaderText = "TAXCatShorName"
        Me.TaxCategoryHeadDataGridViewTAXCatShorNameColumn.Name = "TaxCategoryHeadDataGridViewTAXCatShorNameColumn"
        Me.TaxCategoryHeadDataGridViewTAXCatDiscriptionColumn.DataPropertyName = "TAXCatDiscription"
        Me.TaxCategoryHeadDataGridViewTAXCatDiscriptionColumn.HeaderText = "TAXCatDiscription"
        Me.TaxCategoryHeadDataGridViewTAXCatDiscriptionColumn.Name = "TaxCategoryHeadDataGridViewTAXCatDiscriptionColumn"
        Me.TaxCategoryHeadDataGridViewTAXCatShortNoColumn.DataPropertyName = "TAXCatShortNo"
        Me.TaxCategoryHeadDataGridViewTAXCatShortNoColumn.HeaderText = "TAXCatShortNo"
        Me.TaxCategoryHeadDataGridViewTAXCatShortNoColumn.Name = "TaxCategoryHeadDataGridViewTAXCatShortNoColumn"
        Me.TaxCategoryHeadDataGridViewTAXCatCountryColumn.DataPropertyName = "TAXCatCountry"
        Me.TaxCategoryHeadDataGridViewTAXCatCountryColumn.HeaderText = "TAXCatCountry"
        Me.TaxCategoryHeadDataGridViewTAXCatCountryColumn.Name = "TaxCategoryHeadDataGridViewTAXCatCountryColumn"
        Me.TaxCategoryHeadDataGridViewTAXCATAmountColumn.DataPropertyName = "TAXCATAmount"
        Me.TaxCategoryHeadDataGridViewTAXCATAmountColumn.HeaderText = "TAXCATAmount"
        Me.TaxCategoryHeadDataGridViewTAXCATAmountColumn.Name = "TaxCategoryHeadDataGridViewTAXCATAmountColumn"
        Me.TaxCategoryHeadDataGridViewTAXCATAdjustmentColumn.DataPropertyName = "TAXCATAdjustment"
        Me.TaxCategoryHeadDataGridViewTAXCATAdjustmentColumn.HeaderText = "TAXCATAdjustment"
        Me.TaxCategoryHeadDataGridViewTAXCATAdjustmentColumn.Name = "TaxCategoryHeadDataGridViewTAXCATAdjustmentColumn"
        Me.TaxCategoryHeadDataGridViewTAXCATVatAmtColumn.DataPropertyName = "TAXCATVatAmt"
        Me.TaxCategoryHeadDataGridViewTAXCATVatAmtColumn.HeaderText = "TAXCATVatAmt"
        Me.TaxCategoryHeadDataGridViewTAXCATVatAmtColumn.Name = "TaxCategoryHeadDataGridViewTAXCATVatAmtColumn"
        Me.TaxCategoryHeadDataGridViewTAXCatSortingColumn.DataPropertyName = "TAXCatSorting"
        Me.TaxCategoryHeadDataGridViewTAXCatSortingColumn.HeaderText = "TAXCatSorting"
        Me.TaxCategoryHeadDataGridViewTAXCatSortingColumn.Name = "TaxCategoryHeadDataGridViewTAXCatSortingColumn"
        '
        'CurrencyHeadDataGridView
        '
        Me.CurrencyHeadDataGridView.AllowUserToAddRows = False
        Me.CurrencyHeadDataGridView.AutoGenerateColumns = False
        Me.CurrencyHeadDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CurrencyHeadDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CurrencyHeadDataGridViewCurrencyIDColumn, Me.CurrencyHeadDataGridViewCurrencyColumn, Me.CurrencyHeadDataGridViewCurrAmountColumn, Me.CurrencyHeadDataGridViewCurrInwMajorColumn, Me.CurrencyHeadDataGridViewCurrInwMinorColumn, Me.CurrencyHeadDataGridViewCurrDecimalPlaceColumn})
        Me.CurrencyHeadDataGridView.DataSource = Me.CurrencyHeadBindingSource
        Me.CurrencyHeadDataGridView.Name = "CurrencyHeadDataGridView"
        Me.CurrencyHeadDataGridView.Size = New System.Drawing.Size(240, 150)
        Me.CurrencyHeadDataGridViewCurrencyIDColumn.DataPropertyName = "CurrencyID"
        Me.CurrencyHeadDataGridViewCurrencyIDColumn.HeaderText = "CurrencyID"
        Me.CurrencyHeadDataGridViewCurrencyIDColumn.Name = "CurrencyHeadDataGridViewCurrencyIDColumn"
        Me.CurrencyHeadDataGridViewCurrencyColumn.DataPropertyName = "Currency"
        Me.CurrencyHeadDataGridViewCurrencyColumn.HeaderText = "Currency"
        Me.CurrencyHeadDataGridViewCurrencyColumn.Name = "CurrencyHeadDataGridViewCurrencyColumn"
        Me.CurrencyHeadDataGridViewCurrAmountColumn.DataPropertyName = "CurrAmount"
        Me.CurrencyHeadDataGridViewCurrAmountColumn.HeaderText = "CurrAmount"
        Me.CurrencyHeadDataGridViewCurrAmountColumn.Name = "CurrencyHeadDataGridViewCurrAmountColumn"
        Me.CurrencyHeadDataGridViewCurrInwMajorColumn.DataPropertyName = "CurrInwMajor"
        Me.CurrencyHeadDataGridViewCurrInwMajorColumn.HeaderText = "CurrInwMajor"
        Me.CurrencyHeadDataGridViewCurrInwMajorColumn.Name = "CurrencyHeadDataGridViewCurrInwMajorColumn"
        Me.CurrencyHeadDataGridViewCurrInwMinorColumn.DataPropertyName = "CurrInwMinor"
        Me.CurrencyHeadDataGridViewCurrInwMinorColumn.HeaderText = "CurrInwMinor"
        Me.CurrencyHeadDataGridViewCurrInwMinorColumn.Name = "CurrencyHeadDataGridViewCurrInwMinorColumn"
        Me.CurrencyHeadDataGridViewCurrDecimalPlaceColumn.DataPropertyName = "CurrDecimalPlace"
        Me.CurrencyHeadDataGridViewCurrDecimalPlaceColumn.HeaderText = "CurrDecimalPlace"
        Me.CurrencyHeadDataGridViewCurrDecimalPlaceColumn.Name = "CurrencyHeadDataGridViewCurrDecimalPlaceColumn"
        '
        'AccountGroupHeadDataGridView
        '
        Me.AccountGroupHeadDataGridView.AllowUserToAddRows = False
        Me.AccountGroupHeadDataGridView.AutoGenerateColumns = False
        Me.AccountGroupHeadDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AccountGroupHeadDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AccountGroupHeadDataGridViewAcGroupIDColumn, Me.AccountGroupHeadDataGridViewGroupNameColumn, Me.AccountGroupHeadDataGridViewGrupUnderColumn, Me.AccountGroupHeadDataGridViewGroupActColumn})
        Me.AccountGroupHeadDataGridView.DataSource = Me.AccountGroupHeadBindingSource
        Me.AccountGroupHeadDataGridView.Name = "AccountGroupHeadDataGridView"
        Me.AccountGroupHeadDataGridView.Size = New System.Drawing.Size(240, 150)
        Me.AccountGroupHeadDataGridViewAcGroupIDColumn.DataPropertyName = "AcGroupID"
        Me.AccountGroupHeadDataGridViewAcGroupIDColumn.HeaderText = "AcGroupID"
        Me.AccountGroupHeadDataGridViewAcGroupIDColumn.Name = "AccountGroupHeadDataGridViewAcGroupIDColumn"
        Me.AccountGroupHeadDataGridViewGroupNameColumn.DataPropertyName = "GroupName"
        Me.AccountGroupHeadDataGridViewGroupNameColumn.HeaderText = "GroupName"
        Me.AccountGroupHeadDataGridViewGroupNameColumn.Name = "AccountGroupHeadDataGridViewGroupNameColumn"
        Me.AccountGroupHeadDataGridViewGrupUnderColumn.DataPropertyName = "GrupUnder"
        Me.AccountGroupHeadDataGridViewGrupUnderColumn.HeaderText = "GrupUnder"
        Me.AccountGroupHeadDataGridViewGrupUnderColumn.Name = "AccountGroupHeadDataGridViewGrupUnderColumn"
        Me.AccountGroupHeadDataGridViewGroupActColumn.DataPropertyName = "GroupAct"
        Me.AccountGroupHeadDataGridViewGroupActColumn.HeaderText = "GroupAct"
        Me.AccountGroupHeadDataGridViewGroupActColumn.Name = "AccountGroupHeadDataGridViewGroupActColumn"
        '
        'TaxHeadTblDataGridView
        '
        Me.TaxHeadTblDataGridView.AllowUserToAddRows = False
        Me.TaxHeadTblDataGridView.AutoGenerateColumns = False
        Me.TaxHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TaxHeadTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TaxHeadTblDataGridViewTaxMnIDColumn, Me.TaxHeadTblDataGridViewTaxSpecifcIDColumn, Me.TaxHeadTblDataGridViewPurchaseVATPerColumn, Me.TaxHeadTblDataGridViewSalesVatPerColumn, Me.TaxHeadTblDataGridViewCGSTPerColumn, Me.TaxHeadTblDataGridViewSGSTPerColumn, Me.TaxHeadTblDataGridViewIGSTPerColumn, Me.TaxHeadTblDataGridViewCessPerColumn, Me.TaxHeadTblDataGridViewTCDiscriptionColumn})
        Me.TaxHeadTblDataGridView.DataSource = Me.TaxHeadTblBindingSource
        Me.TaxHeadTblDataGridView.Name = "TaxHeadTblDataGridView"
        Me.TaxHeadTblDataGridView.Size = New System.Drawing.Size(240, 150)
        Me.TaxHeadTblDataGridViewTaxMnIDColumn.DataPropertyName = "TaxMnID"
        Me.TaxHeadTblDataGridViewTaxMnIDColumn.HeaderText = "TaxMnID"
        Me.TaxHeadTblDataGridViewTaxMnIDColumn.Name = "TaxHeadTblDataGridViewTaxMnIDColumn"
        Me.TaxHeadTblDataGridViewTaxSpecifcIDColumn.DataPropertyName = "TaxSpecifcID"
        Me.TaxHeadTblDataGridViewTaxSpecifcIDColumn.HeaderText = "TaxSpecifcID"
        Me.TaxHeadTblDataGridViewTaxSpecifcIDColumn.Name = "TaxHeadTblDataGridViewTaxSpecifcIDColumn"
        Me.TaxHeadTblDataGridViewPurchaseVATPerColumn.DataPropertyName = "PurchaseVATPer"
        Me.TaxHeadTblDataGridViewPurchaseVATPerColumn.HeaderText = "PurchaseVATPer"
        Me.TaxHeadTblDataGridViewPurchaseVATPerColumn.Name = "TaxHeadTblDataGridViewPurchaseVATPerColumn"
        Me.TaxHeadTblDataGridViewSalesVatPerColumn.DataPropertyName = "SalesVatPer"
        Me.TaxHeadTblDataGridViewSalesVatPerColumn.HeaderText = "SalesVatPer"
        Me.TaxHeadTblDataGridViewSalesVatPerColumn.Name = "TaxHeadTblDataGridViewSalesVatPerColumn"
        Me.TaxHeadTblDataGridViewCGSTPerColumn.DataPropertyName = "CGSTPer"
        Me.TaxHeadTblDataGridViewCGSTPerColumn.HeaderText = "CGSTPer"
        Me.TaxHeadTblDataGridViewCGSTPerColumn.Name = "TaxHeadTblDataGridViewCGSTPerColumn"
        Me.TaxHeadTblDataGridViewSGSTPerColumn.DataPropertyName = "SGSTPer"
        Me.TaxHeadTblDataGridViewSGSTPerColumn.HeaderText = "SGSTPer"
        Me.TaxHeadTblDataGridViewSGSTPerColumn.Name = "TaxHeadTblDataGridViewSGSTPerColumn"
        Me.TaxHeadTblDataGridViewIGSTPerColumn.DataPropertyName = "IGSTPer"
        Me.TaxHeadTblDataGridViewIGSTPerColumn.HeaderText = "IGSTPer"
        Me.TaxHeadTblDataGridViewIGSTPerColumn.Name = "TaxHeadTblDataGridViewIGSTPerColumn"
        Me.TaxHeadTblDataGridViewCessPerColumn.DataPropertyName = "CessPer"
        Me.TaxHeadTblDataGridViewCessPerColumn.HeaderText = "CessPer"
        Me.TaxHeadTblDataGridViewCessPerColumn.Name = "TaxHeadTblDataGridViewCessPerColumn"
        Me.TaxHeadTblDataGridViewTCDiscriptionColumn.DataPropertyName = "TCDiscription"
        Me.TaxHeadTblDataGridViewTCDiscriptionColumn.HeaderText = "TCDiscription"
        Me.TaxHeadTblDataGridViewTCDiscriptionColumn.Name = "TaxHeadTblDataGridViewTCDiscriptionColumn"
        '
        'LedgerHeadTblDataGridView
        '
        Me.LedgerHeadTblDataGridView.AllowUserToAddRows = False
        Me.LedgerHeadTblDataGridView.AutoGenerateColumns = False
        Me.LedgerHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerHeadTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn114, Me.DataGridViewTextBoxColumn115, Me.DataGridViewTextBoxColumn142, Me.LedgID, Me.LedLedgerType, Me.LedgerUnder, Me.LedAccountSpecific, Me.LedDashboardDisplay, Me.LedAct})
        Me.LedgerHeadTblDataGridView.DataSource = Me.LedgerHeadTblBindingSource
        Me.LedgerHeadTblDataGridView.Name = "LedgerHeadTblDataGridView"
        Me.LedgerHeadTblDataGridView.Size = New System.Drawing.Size(240, 150)
        Me.DataGridViewTextBoxColumn114.DataPropertyName = "LedID"
        Me.DataGridViewTextBoxColumn114.HeaderText = "LedID"
        Me.DataGridViewTextBoxColumn114.Name = "DataGridViewTextBoxColumn114"
        Me.DataGridViewTextBoxColumn115.DataPropertyName = "LedName"
        Me.DataGridViewTextBoxColumn115.HeaderText = "LedName"
        Me.DataGridViewTextBoxColumn115.Name = "DataGridViewTextBoxColumn115"
        Me.DataGridViewTextBoxColumn142.DataPropertyName = "LedDisplayName"
        Me.DataGridViewTextBoxColumn142.HeaderText = "LedDisplayName"
        Me.DataGridViewTextBoxColumn142.Name = "DataGridViewTextBoxColumn142"
        Me.LedgID.DataPropertyName = "LedgID"
        Me.LedgID.HeaderText = "LedgID"
        Me.LedgID.Name = "LedgID"
        Me.LedLedgerType.DataPropertyName = "LedLedgerType"
        Me.LedLedgerType.HeaderText = "LedLedgerType"
        Me.LedLedgerType.Name = "LedLedgerType"
        Me.LedgerUnder.DataPropertyName = "LedgerUnder"
        Me.LedgerUnder.HeaderText = "LedgerUnder"
        Me.LedgerUnder.Name = "LedgerUnder"
        Me.LedAccountSpecific.DataPropertyName = "LedAccountSpecific"
        Me.LedAccountSpecific.HeaderText = "LedAccountSpecific"
        Me.LedAccountSpecific.Name = "LedAccountSpecific"
        Me.LedDashboardDisplay.DataPropertyName = "LedDashboardDisplay"
        Me.LedDashboardDisplay.HeaderText = "LedDashboardDisplay"
        Me.LedDashboardDisplay.Name = "LedDashboardDisplay"
        Me.LedAct.DataPropertyName = "LedAct"
        Me.LedAct.HeaderText = "LedAct"
        Me.LedAct.Name = "LedAct"
        '
        'SerialsTBLDataGridView
        '
        Me.SerialsTBLDataGridView.AllowUserToAddRows = False
        Me.SerialsTBLDataGridView.AutoGenerateColumns = False
        Me.SerialsTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SerialsTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SerialsTBLDataGridViewSLIDColumn, Me.SerialsTBLDataGridViewItemCodeStatusColumn, Me.SerialsTBLDataGridViewItemCodePrefixColumn, Me.SerialsTBLDataGridViewItemCodeStartingColumn, Me.SerialsTBLDataGridViewBarcodeStatusColumn, Me.SerialsTBLDataGridViewBarcodePrefixColumn, Me.SerialsTBLDataGridViewBarcodeStaringColumn, Me.SerialsTBLDataGridViewItemCodeAvoidSpecialCharColumn})
        Me.SerialsTBLDataGridView.DataSource = Me.SerialsTBLBindingSource
        Me.SerialsTBLDataGridView.Name = "SerialsTBLDataGridView"
        Me.SerialsTBLDataGridView.Size = New System.Drawing.Size(240, 150)
        Me.SerialsTBLDataGridViewSLIDColumn.DataPropertyName = "SLID"
        Me.SerialsTBLDataGridViewSLIDColumn.HeaderText = "SLID"
        Me.SerialsTBLDataGridViewSLIDColumn.Name = "SerialsTBLDataGridViewSLIDColumn"
        Me.SerialsTBLDataGridViewItemCodeStatusColumn.DataPropertyName = "ItemCodeStatus"
        Me.SerialsTBLDataGridViewItemCodeStatusColumn.HeaderText = "ItemCodeStatus"
        Me.SerialsTBLDataGridViewItemCodeStatusColumn.Name = "SerialsTBLDataGridViewItemCodeStatusColumn"
        Me.SerialsTBLDataGridViewItemCodePrefixColumn.DataPropertyName = "ItemCodePrefix"
        Me.SerialsTBLDataGridViewItemCodePrefixColumn.HeaderText = "ItemCodePrefix"
        Me.SerialsTBLDataGridViewItemCodePrefixColumn.Name = "SerialsTBLDataGridViewItemCodePrefixColumn"
        Me.SerialsTBLDataGridViewItemCodeStartingColumn.DataPropertyName = "ItemCodeStarting"
        Me.SerialsTBLDataGridViewItemCodeStartingColumn.HeaderText = "ItemCodeStarting"
        Me.SerialsTBLDataGridViewItemCodeStartingColumn.Name = "SerialsTBLDataGridViewItemCodeStartingColumn"
        Me.SerialsTBLDataGridViewBarcodeStatusColumn.DataPropertyName = "BarcodeStatus"
        Me.SerialsTBLDataGridViewBarcodeStatusColumn.HeaderText = "BarcodeStatus"
        Me.SerialsTBLDataGridViewBarcodeStatusColumn.Name = "SerialsTBLDataGridViewBarcodeStatusColumn"
        Me.SerialsTBLDataGridViewBarcodePrefixColumn.DataPropertyName = "BarcodePrefix"
        Me.SerialsTBLDataGridViewBarcodePrefixColumn.HeaderText = "BarcodePrefix"
        Me.SerialsTBLDataGridViewBarcodePrefixColumn.Name = "SerialsTBLDataGridViewBarcodePrefixColumn"
        Me.SerialsTBLDataGridViewBarcodeStaringColumn.DataPropertyName = "BarcodeStaring"
        Me.SerialsTBLDataGridViewBarcodeStaringColumn.HeaderText = "BarcodeStaring"
        Me.SerialsTBLDataGridViewBarcodeStaringColumn.Name = "SerialsTBLDataGridViewBarcodeStaringColumn"
        Me.SerialsTBLDataGridViewItemCodeAvoidSpecialCharColumn.DataPropertyName = "ItemCodeAvoidSpecialChar"
        Me.SerialsTBLDataGridViewItemCodeAvoidSpecialCharColumn.HeaderText = "ItemCodeAvoidSpecialChar"
        Me.SerialsTBLDataGridViewItemCodeAvoidSpecialCharColumn.Name = "SerialsTBLDataGridViewItemCodeAvoidSpecialCharColumn"
        '
        'ItemHeadSettingsDataGridView
        '
        Me.ItemHeadSettingsDataGridView.AllowUserToAddRows = False
        Me.ItemHeadSettingsDataGridView.AutoGenerateColumns = False
        Me.ItemHeadSettingsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ItemHeadSettingsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ItemHeadSettingsDataGridViewISIDColumn, Me.ItemHeadSettingsDataGridViewSalesRatePercentageColumn, Me.ItemHeadSettingsDataGridViewWholeSaleRatePercentageColumn, Me.ItemHeadSettingsDataGridViewMRPRatePercentageColumn, Me.ItemHeadSettingsDataGridViewMINRatePercentageColumn, Me.ItemHeadSettingsDataGridViewMAXRatePercentageColumn})
        Me.ItemHeadSettingsDataGridView.DataSource = Me.ItemHeadSettingsBindingSource
        Me.ItemHeadSettingsDataGridView.Name = "ItemHeadSettingsDataGridView"
        Me.ItemHeadSettingsDataGridView.Size = New System.Drawing.Size(240, 150)
        Me.ItemHeadSettingsDataGridViewISIDColumn.DataPropertyName = "ISID"
        Me.ItemHeadSettingsDataGridViewISIDColumn.HeaderText = "ISID"
        Me.ItemHeadSettingsDataGridViewISIDColumn.Name = "ItemHeadSettingsDataGridViewISIDColumn"
        Me.ItemHeadSettingsDataGridViewSalesRatePercentageColumn.DataPropertyName = "SalesRatePercentage"
        Me.ItemHeadSettingsDataGridViewSalesRatePercentageColumn.HeaderText = "SalesRatePercentage"
        Me.ItemHeadSettingsDataGridViewSalesRatePercentageColumn.Name = "ItemHeadSettingsDataGridViewSalesRatePercentageColumn"
        Me.ItemHeadSettingsDataGridViewWholeSaleRatePercentageColumn.DataPropertyName = "WholeSaleRatePercentage"
        Me.ItemHeadSettingsDataGridViewWholeSaleRatePercentageColumn.HeaderText = "WholeSaleRatePercentage"
        Me.ItemHeadSettingsDataGridViewWholeSaleRatePercentageColumn.Name = "ItemHeadSettingsDataGridViewWholeSaleRatePercentageColumn"
        Me.ItemHeadSettingsDataGridViewMRPRatePercentageColumn.DataPropertyName = "MRPRatePercentage"
        Me.ItemHeadSettingsDataGridViewMRPRatePercentageColumn.HeaderText = "MRPRatePercentage"
        Me.ItemHeadSettingsDataGridViewMRPRatePercentageColumn.Name = "ItemHeadSettingsDataGridViewMRPRatePercentageColumn"
        Me.ItemHeadSettingsDataGridViewMINRatePercentageColumn.DataPropertyName = "MINRatePercentage"
        Me.ItemHeadSettingsDataGridViewMINRatePercentageColumn.HeaderText = "MINRatePercentage"
        Me.ItemHeadSettingsDataGridViewMINRatePercentageColumn.Name = "ItemHeadSettingsDataGridViewMINRatePercentageColumn"
        Me.ItemHeadSettingsDataGridViewMAXRatePercentageColumn.DataPropertyName = "MAXRatePercentage"
        Me.ItemHeadSettingsDataGridViewMAXRatePercentageColumn.HeaderText = "MAXRatePercentage"
        Me.ItemHeadSettingsDataGridViewMAXRatePercentageColumn.Name = "ItemHeadSettingsDataGridViewMAXRatePercentageColumn"
        '
        'SerialsLedTBLDataGridView
        '
        Me.SerialsLedTBLDataGridView.AllowUserToAddRows = False
        Me.SerialsLedTBLDataGridView.AutoGenerateColumns = False
        Me.SerialsLedTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SerialsLedTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SerialsLedTBLDataGridViewSLLedIDColumn, Me.SerialsLedTBLDataGridViewLedGenStatusColumn, Me.SerialsLedTBLDataGridViewLedPrefixColumn, Me.SerialsLedTBLDataGridViewLedStartingColumn})
        Me.SerialsLedTBLDataGridView.DataSource = Me.SerialsLedTBLBindingSource
        Me.SerialsLedTBLDataGridView.Name = "SerialsLedTBLDataGridView"
        Me.SerialsLedTBLDataGridView.Size = New System.Drawing.Size(240, 150)
        Me.SerialsLedTBLDataGridViewSLLedIDColumn.DataPropertyName = "SLLedID"
        Me.SerialsLedTBLDataGridViewSLLedIDColumn.HeaderText = "SLLedID"
        Me.SerialsLedTBLDataGridViewSLLedIDColumn.Name = "SerialsLedTBLDataGridViewSLLedIDColumn"
        Me.SerialsLedTBLDataGridViewLedGenStatusColumn.DataPropertyName = "LedGenStatus"
        Me.SerialsLedTBLDataGridViewLedGenStatusColumn.HeaderText = "LedGenStatus"
        Me.SerialsLedTBLDataGridViewLedGenStatusColumn.Name = "SerialsLedTBLDataGridViewLedGenStatusColumn"
        Me.SerialsLedTBLDataGridViewLedPrefixColumn.DataPropertyName = "LedPrefix"
        Me.SerialsLedTBLDataGridViewLedPrefixColumn.HeaderText = "LedPrefix"
        Me.SerialsLedTBLDataGridViewLedPrefixColumn.Name = "SerialsLedTBLDataGridViewLedPrefixColumn"
        Me.SerialsLedTBLDataGridViewLedStartingColumn.DataPropertyName = "LedStarting"
        Me.SerialsLedTBLDataGridViewLedStartingColumn.HeaderText = "LedStarting"
        Me.SerialsLedTBLDataGridViewLedStartingColumn.Name = "SerialsLedTBLDataGridViewLedStartingColumn"
        '
        'BranchHeadTblDataGridView
        '
        Me.BranchHeadTblDataGridView.AllowUserToAddRows = False
        Me.BranchHeadTblDataGridView.AutoGenerateColumns = False
        Me.BranchHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BranchHeadTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BranchHeadTblDataGridViewBranchIDColumn, Me.BranchHeadTblDataGridViewBranchNameColumn, Me.BranchHeadTblDataGridViewBranchQtyColumn, Me.BranchHeadTblDataGridViewBranchUnitColumn, Me.BranchHeadTblDataGridViewBranchBackColorColumn, Me.BranchHeadTblDataGridViewBranchStkINColumn, Me.BranchHeadTblDataGridViewBranchStkOUTColumn, Me.BranchHeadTblDataGridViewTotalTrColumn, Me.BranchHeadTblDataGridViewCashTrColumn, Me.BranchHeadTblDataGridViewBankTrColumn, Me.BranchHeadTblDataGridViewCreditTrColumn, Me.BranchHeadTblDataGridViewProfitTrColumn, Me.BranchHeadTblDataGridViewBranchIsEnableColumn, Me.BranchHeadTblDataGridViewCustomsVATPercentageColumn, Me.BranchHeadTblDataGridViewCustomsDutyPercentageColumn})
        Me.BranchHeadTblDataGridView.DataSource = Me.BranchHeadTblBindingSource
        Me.BranchHeadTblDataGridView.Name = "BranchHeadTblDataGridView"
        Me.BranchHeadTblDataGridView.Size = New System.Drawing.Size(240, 150)
        Me.BranchHeadTblDataGridViewBranchIDColumn.DataPropertyName = "BranchID"
        Me.BranchHeadTblDataGridViewBranchIDColumn.HeaderText = "BranchID"
        Me.BranchHeadTblDataGridViewBranchIDColumn.Name = "BranchHeadTblDataGridViewBranchIDColumn"
        Me.BranchHeadTblDataGridViewBranchNameColumn.DataPropertyName = "BranchName"
        Me.BranchHeadTblDataGridViewBranchNameColumn.HeaderText = "BranchName"
        Me.BranchHeadTblDataGridViewBranchNameColumn.Name = "BranchHeadTblDataGridViewBranchNameColumn"
        Me.BranchHeadTblDataGridViewBranchQtyColumn.DataPropertyName = "BranchQty"
        Me.BranchHeadTblDataGridViewBranchQtyColumn.HeaderText = "BranchQty"
        Me.BranchHeadTblDataGridViewBranchQtyColumn.Name = "BranchHeadTblDataGridViewBranchQtyColumn"
        Me.BranchHeadTblDataGridViewBranchUnitColumn.DataPropertyName = "BranchUnit"
        Me.BranchHeadTblDataGridViewBranchUnitColumn.HeaderText = "BranchUnit"
        Me.BranchHeadTblDataGridViewBranchUnitColumn.Name = "BranchHeadTblDataGridViewBranchUnitColumn"
        Me.BranchHeadTblDataGridViewBranchBackColorColumn.DataPropertyName = "BranchBackColor"
        Me.BranchHeadTblDataGridViewBranchBackColorColumn.HeaderText = "BranchBackColor"
        Me.BranchHeadTblDataGridViewBranchBackColorColumn.Name = "BranchHeadTblDataGridViewBranchBackColorColumn"
        Me.BranchHeadTblDataGridViewBranchStkINColumn.DataPropertyName = "BranchStkIN"
        Me.BranchHeadTblDataGridViewBranchStkINColumn.HeaderText = "BranchStkIN"
        Me.BranchHeadTblDataGridViewBranchStkINColumn.Name = "BranchHeadTblDataGridViewBranchStkINColumn"
        Me.BranchHeadTblDataGridViewBranchStkOUTColumn.DataPropertyName = "BranchStkOUT"
        Me.BranchHeadTblDataGridViewBranchStkOUTColumn.HeaderText = "BranchStkOUT"
        Me.BranchHeadTblDataGridViewBranchStkOUTColumn.Name = "BranchHeadTblDataGridViewBranchStkOUTColumn"
        Me.BranchHeadTblDataGridViewTotalTrColumn.DataPropertyName = "TotalTr"
        Me.BranchHeadTblDataGridViewTotalTrColumn.HeaderText = "TotalTr"
        Me.BranchHeadTblDataGridViewTotalTrColumn.Name = "BranchHeadTblDataGridViewTotalTrColumn"
        Me.BranchHeadTblDataGridViewCashTrColumn.DataPropertyName = "CashTr"
        Me.BranchHeadTblDataGridViewCashTrColumn.HeaderText = "CashTr"
        Me.BranchHeadTblDataGridViewCashTrColumn.Name = "BranchHeadTblDataGridViewCashTrColumn"
        Me.BranchHeadTblDataGridViewBankTrColumn.DataPropertyName = "BankTr"
        Me.BranchHeadTblDataGridViewBankTrColumn.HeaderText = "BankTr"
        Me.BranchHeadTblDataGridViewBankTrColumn.Name = "BranchHeadTblDataGridViewBankTrColumn"
        Me.BranchHeadTblDataGridViewCreditTrColumn.DataPropertyName = "CreditTr"
        Me.BranchHeadTblDataGridViewCreditTrColumn.HeaderText = "CreditTr"
        Me.BranchHeadTblDataGridViewCreditTrColumn.Name = "BranchHeadTblDataGridViewCreditTrColumn"
        Me.BranchHeadTblDataGridViewProfitTrColumn.DataPropertyName = "ProfitTr"
        Me.BranchHeadTblDataGridViewProfitTrColumn.HeaderText = "ProfitTr"
        Me.BranchHeadTblDataGridViewProfitTrColumn.Name = "BranchHeadTblDataGridViewProfitTrColumn"
        Me.BranchHeadTblDataGridViewBranchIsEnableColumn.DataPropertyName = "BranchIsEnable"
        Me.BranchHeadTblDataGridViewBranchIsEnableColumn.HeaderText = "BranchIsEnable"
        Me.BranchHeadTblDataGridViewBranchIsEnableColumn.Name = "BranchHeadTblDataGridViewBranchIsEnableColumn"
        Me.BranchHeadTblDataGridViewCustomsVATPercentageColumn.DataPropertyName = "CustomsVATPercentage"
        Me.BranchHeadTblDataGridViewCustomsVATPercentageColumn.HeaderText = "CustomsVATPercentage"
        Me.BranchHeadTblDataGridViewCustomsVATPercentageColumn.Name = "BranchHeadTblDataGridViewCustomsVATPercentageColumn"
        Me.BranchHeadTblDataGridViewCustomsDutyPercentageColumn.DataPropertyName = "CustomsDutyPercentage"
        Me.BranchHeadTblDataGridViewCustomsDutyPercentageColumn.HeaderText = "CustomsDutyPercentage"
        Me.BranchHeadTblDataGridViewCustomsDutyPercentageColumn.Name = "BranchHeadTblDataGridViewCustomsDutyPercentageColumn"
        '
        'VoucherSettingTBLDataGridView
        '
        Me.VoucherSettingTBLDataGridView.AllowUserToAddRows = False
        Me.VoucherSettingTBLDataGridView.AutoGenerateColumns = False
        Me.VoucherSettingTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VoucherSettingTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn72, Me.PrintMode, Me.RestrictRePrint, Me.VoucherHead, Me.VCToHead, Me.VCNoHead})
        Me.VoucherSettingTBLDataGridView.DataSource = Me.VoucherSettingTBLBindingSource
        Me.VoucherSettingTBLDataGridView.Name = "VoucherSettingTBLDataGridView"
        Me.VoucherSettingTBLDataGridView.Size = New System.Drawing.Size(240, 150)
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "VoucherType"
        Me.DataGridViewTextBoxColumn5.HeaderText = "VoucherType"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "VoucherName"
        Me.DataGridViewTextBoxColumn6.HeaderText = "VoucherName"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "VoucherBranch"
        Me.DataGridViewTextBoxColumn72.HeaderText = "VoucherBranch"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        Me.PrintMode.DataPropertyName = "PrintMode"
        Me.PrintMode.HeaderText = "PrintMode"
        Me.PrintMode.Name = "PrintMode"
        Me.RestrictRePrint.DataPropertyName = "RestrictRePrint"
        Me.RestrictRePrint.HeaderText = "RestrictRePrint"
        Me.RestrictRePrint.Name = "RestrictRePrint"
        Me.VoucherHead.DataPropertyName = "VoucherHead"
        Me.VoucherHead.HeaderText = "VoucherHead"
        Me.VoucherHead.Name = "VoucherHead"
        Me.VCToHead.DataPropertyName = "VCToHead"
        Me.VCToHead.HeaderText = "VCToHead"
        Me.VCToHead.Name = "VCToHead"
        Me.VCNoHead.DataPropertyName = "VCNoHead"
        Me.VCNoHead.HeaderText = "VCNoHead"
        Me.VCNoHead.Name = "VCNoHead"
        '
        'UserAcc2DataGridView
        '
        Me.UserAcc2DataGridView.AllowUserToAddRows = False
        Me.UserAcc2DataGridView.AutoGenerateColumns = False
        Me.UserAcc2DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.UserAcc2DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.UserAcc2DataGridViewUsrIDColumn, Me.UserAcc2DataGridViewUserNameColumn, Me.UserAcc2DataGridViewPasswordColumn, Me.UserAcc2DataGridViewUserRollColumn, Me.UserAcc2DataGridViewUsrBranchColumn, Me.UserAcc2DataGridViewAllowedPCColumn, Me.UserAcc2DataGridViewBranchAccessColumn, Me.UserAcc2DataGridViewUsrPinColumn, Me.UserAcc2DataGridViewCopyBranchColumn, Me.UserAcc2DataGridViewCopyVoucherColumn, Me.UserAcc2DataGridViewCopyVoucherNumberColumn, Me.UserAcc2DataGridViewUserAppAccessColumn, Me.UserAcc2DataGridViewUserGroupColumn})
        Me.UserAcc2DataGridView.DataSource = Me.UserAcc2BindingSource
        Me.UserAcc2DataGridView.Name = "UserAcc2DataGridView"
        Me.UserAcc2DataGridView.Size = New System.Drawing.Size(240, 150)
        Me.UserAcc2DataGridViewUsrIDColumn.DataPropertyName = "UsrID"
        Me.UserAcc2DataGridViewUsrIDColumn.HeaderText = "UsrID"
        Me.UserAcc2DataGridViewUsrIDColumn.Name = "UserAcc2DataGridViewUsrIDColumn"
        Me.UserAcc2DataGridViewUserNameColumn.DataPropertyName = "UserName"
        Me.UserAcc2DataGridViewUserNameColumn.HeaderText = "UserName"
        Me.UserAcc2DataGridViewUserNameColumn.Name = "UserAcc2DataGridViewUserNameColumn"
        Me.UserAcc2DataGridViewPasswordColumn.DataPropertyName = "Password"
        Me.UserAcc2DataGridViewPasswordColumn.HeaderText = "Password"
        Me.UserAcc2DataGridViewPasswordColumn.Name = "UserAcc2DataGridViewPasswordColumn"
        Me.UserAcc2DataGridViewUserRollColumn.DataPropertyName = "UserRoll"
        Me.UserAcc2DataGridViewUserRollColumn.HeaderText = "UserRoll"
        Me.UserAcc2DataGridViewUserRollColumn.Name = "UserAcc2DataGridViewUserRollColumn"
        Me.UserAcc2DataGridViewUsrBranchColumn.DataPropertyName = "UsrBranch"
        Me.UserAcc2DataGridViewUsrBranchColumn.HeaderText = "UsrBranch"
        Me.UserAcc2DataGridViewUsrBranchColumn.Name = "UserAcc2DataGridViewUsrBranchColumn"
        Me.UserAcc2DataGridViewAllowedPCColumn.DataPropertyName = "AllowedPC"
        Me.UserAcc2DataGridViewAllowedPCColumn.HeaderText = "AllowedPC"
        Me.UserAcc2DataGridViewAllowedPCColumn.Name = "UserAcc2DataGridViewAllowedPCColumn"
        Me.UserAcc2DataGridViewBranchAccessColumn.DataPropertyName = "BranchAccess"
        Me.UserAcc2DataGridViewBranchAccessColumn.HeaderText = "BranchAccess"
        Me.UserAcc2DataGridViewBranchAccessColumn.Name = "UserAcc2DataGridViewBranchAccessColumn"
        Me.UserAcc2DataGridViewUsrPinColumn.DataPropertyName = "UsrPin"
        Me.UserAcc2DataGridViewUsrPinColumn.HeaderText = "UsrPin"
        Me.UserAcc2DataGridViewUsrPinColumn.Name = "UserAcc2DataGridViewUsrPinColumn"
        Me.UserAcc2DataGridViewCopyBranchColumn.DataPropertyName = "CopyBranch"
        Me.UserAcc2DataGridViewCopyBranchColumn.HeaderText = "CopyBranch"
        Me.UserAcc2DataGridViewCopyBranchColumn.Name = "UserAcc2DataGridViewCopyBranchColumn"
        Me.UserAcc2DataGridViewCopyVoucherColumn.DataPropertyName = "CopyVoucher"
        Me.UserAcc2DataGridViewCopyVoucherColumn.HeaderText = "CopyVoucher"
        Me.UserAcc2DataGridViewCopyVoucherColumn.Name = "UserAcc2DataGridViewCopyVoucherColumn"
        Me.UserAcc2DataGridViewCopyVoucherNumberColumn.DataPropertyName = "CopyVoucherNumber"
        Me.UserAcc2DataGridViewCopyVoucherNumberColumn.HeaderText = "CopyVoucherNumber"
        Me.UserAcc2DataGridViewCopyVoucherNumberColumn.Name = "UserAcc2DataGridViewCopyVoucherNumberColumn"
        Me.UserAcc2DataGridViewUserAppAccessColumn.DataPropertyName = "UserAppAccess"
        Me.UserAcc2DataGridViewUserAppAccessColumn.HeaderText = "UserAppAccess"
        Me.UserAcc2DataGridViewUserAppAccessColumn.Name = "UserAcc2DataGridViewUserAppAccessColumn"
        Me.UserAcc2DataGridViewUserGroupColumn.DataPropertyName = "UserGroup"
        Me.UserAcc2DataGridViewUserGroupColumn.HeaderText = "UserGroup"
        Me.UserAcc2DataGridViewUserGroupColumn.Name = "UserAcc2DataGridViewUserGroupColumn"
        '
        'CLTraItmRptDataGridView
        '
        Me.CLTraItmRptDataGridView.AllowUserToAddRows = False
        Me.CLTraItmRptDataGridView.AutoGenerateColumns = False
        Me.CLTraItmRptDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CLTraItmRptDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CLTraItmRptDataGridViewCLTIDColumn, Me.CLTraItmRptDataGridViewiDateColumn, Me.CLTraItmRptDataGridViewiBranchColumn, Me.CLTraItmRptDataGridViewiVoucherColumn, Me.CLTraItmRptDataGridViewiVoucherTypeColumn, Me.CLTraItmRptDataGridViewiInvNoColumn, Me.CLTraItmRptDataGridViewiPartyColumn, Me.CLTraItmRptDataGridViewiTaxNoColumn, Me.CLTraItmRptDataGridViewiReferenceColumn, Me.CLTraItmRptDataGridViewiPriceListColumn, Me.CLTraItmRptDataGridViewiEmployeeColumn, Me.CLTraItmRptDataGridViewiMOPColumn, Me.CLTraItmRptDataGridViewiUserColumn, Me.CLTraItmRptDataGridViewiItemNameColumn, Me.CLTraItmRptDataGridViewiItemOthLangColumn, Me.CLTraItmRptDataGridViewiItemCodeColumn, Me.CLTraItmRptDataGridViewiBarcodeColumn, Me.CLTraItmRptDataGridViewiModeOfItemColumn, Me.CLTraItmRptDataGridViewiUnitColumn, Me.CLTraItmRptDataGridViewiCategoryColumn, Me.CLTraItmRptDataGridViewiManufacturerColumn, Me.CLTraItmRptDataGridViewiRackColumn, Me.CLTraItmRptDataGridViewiSectionColumn, Me.CLTraItmRptDataGridViewiCountryOfOriginColumn, Me.CLTraItmRptDataGridViewiBatchCodeColumn, Me.CLTraItmRptDataGridViewiExpiryDateColumn, Me.CLTraItmRptDataGridViewiTaxClassColumn, Me.CLTraItmRptDataGridViewiTaxPerColumn, Me.CLTraItmRptDataGridViewiQtyColumn, Me.CLTraItmRptDataGridViewiRateColumn, Me.CLTraItmRptDataGridViewiDiscountPerPerItemColumn, Me.CLTraItmRptDataGridViewiDiscountAmtPerItemColumn, Me.CLTraItmRptDataGridViewiTaxableRatePerItemColumn, Me.CLTraItmRptDataGridViewiTaxRatePerItemColumn, Me.CLTraItmRptDataGridViewiTaxableRateWithTaxColumn, Me.CLTraItmRptDataGridViewiSGSTPerColumn, Me.CLTraItmRptDataGridViewiSGSTAmtColumn, Me.CLTraItmRptDataGridViewiCGSTPerColumn, Me.CLTraItmRptDataGridViewiCGSTAmtColumn, Me.CLTraItmRptDataGridViewiIGSTPerColumn, Me.CLTraItmRptDataGridViewiIGSTAmtColumn, Me.CLTraItmRptDataGridViewiCessPerColumn, Me.CLTraItmRptDataGridViewiCessAmtColumn, Me.CLTraItmRptDataGridViewiGrandTotalColumn, Me.CLTraItmRptDataGridViewiDiscountTotalColumn, Me.CLTraItmRptDataGridViewiTaxableTotalColumn, Me.CLTraItmRptDataGridViewiTaxTotalColumn, Me.CLTraItmRptDataGridViewiNetTotalColumn, Me.CLTraItmRptDataGridViewiLineDescriptionColumn, Me.CLTraItmRptDataGridViewiImportingStatusColumn, Me.CLTraItmRptDataGridViewiCostRateColumn, Me.CLTraItmRptDataGridViewiProfitPerqtyColumn, Me.CLTraItmRptDataGridViewiProfitTotalColumn, Me.CLTraItmRptDataGridViewiProfitPerColumn, Me.CLTraItmRptDataGridViewiFreeQtyColumn, Me.CLTraItmRptDataGridViewiFreeAmtColumn, Me.CLTraItmRptDataGridViewiNonTaxableAmtColumn, Me.CLTraItmRptDataGridViewiStockInHandColumn})
        Me.CLTraItmRptDataGridView.DataSource = Me.CLTraItmRptBindingSource
        Me.CLTraItmRptDataGridView.Name = "CLTraItmRptDataGridView"
        Me.CLTraItmRptDataGridView.Size = New System.Drawing.Size(240, 150)
        Me.CLTraItmRptDataGridViewCLTIDColumn.DataPropertyName = "CLTID"
        Me.CLTraItmRptDataGridViewCLTIDColumn.HeaderText = "CLTID"
        Me.CLTraItmRptDataGridViewCLTIDColumn.Name = "CLTraItmRptDataGridViewCLTIDColumn"
        Me.CLTraItmRptDataGridViewiDateColumn.DataPropertyName = "iDate"
        Me.CLTraItmRptDataGridViewiDateColumn.HeaderText = "iDate"
        Me.CLTraItmRptDataGridViewiDateColumn.Name = "CLTraItmRptDataGridViewiDateColumn"
        Me.CLTraItmRptDataGridViewiBranchColumn.DataPropertyName = "iBranch"
        Me.CLTraItmRptDataGridViewiBranchColumn.HeaderText = "iBranch"
        Me.CLTraItmRptDataGridViewiBranchColumn.Name = "CLTraItmRptDataGridViewiBranchColumn"
        Me.CLTraItmRptDataGridViewiVoucherColumn.DataPropertyName = "iVoucher"
        Me.CLTraItmRptDataGridViewiVoucherColumn.HeaderText = "iVoucher"
        Me.CLTraItmRptDataGridViewiVoucherColumn.Name = "CLTraItmRptDataGridViewiVoucherColumn"
        Me.CLTraItmRptDataGridViewiVoucherTypeColumn.DataPropertyName = "iVoucherType"
        Me.CLTraItmRptDataGridViewiVoucherTypeColumn.HeaderText = "iVoucherType"
        Me.CLTraItmRptDataGridViewiVoucherTypeColumn.Name = "CLTraItmRptDataGridViewiVoucherTypeColumn"
        Me.CLTraItmRptDataGridViewiInvNoColumn.DataPropertyName = "iInvNo"
        Me.CLTraItmRptDataGridViewiInvNoColumn.HeaderText = "iInvNo"
        Me.CLTraItmRptDataGridViewiInvNoColumn.Name = "CLTraItmRptDataGridViewiInvNoColumn"
        Me.CLTraItmRptDataGridViewiPartyColumn.DataPropertyName = "iParty"
        Me.CLTraItmRptDataGridViewiPartyColumn.HeaderText = "iParty"
        Me.CLTraItmRptDataGridViewiPartyColumn.Name = "CLTraItmRptDataGridViewiPartyColumn"
        Me.CLTraItmRptDataGridViewiTaxNoColumn.DataPropertyName = "iTaxNo"
        Me.CLTraItmRptDataGridViewiTaxNoColumn.HeaderText = "iTaxNo"
        Me.CLTraItmRptDataGridViewiTaxNoColumn.Name = "CLTraItmRptDataGridViewiTaxNoColumn"
        Me.CLTraItmRptDataGridViewiReferenceColumn.DataPropertyName = "iReference"
        Me.CLTraItmRptDataGridViewiReferenceColumn.HeaderText = "iReference"
        Me.CLTraItmRptDataGridViewiReferenceColumn.Name = "CLTraItmRptDataGridViewiReferenceColumn"
        Me.CLTraItmRptDataGridViewiPriceListColumn.DataPropertyName = "iPriceList"
        Me.CLTraItmRptDataGridViewiPriceListColumn.HeaderText = "iPriceList"
        Me.CLTraItmRptDataGridViewiPriceListColumn.Name = "CLTraItmRptDataGridViewiPriceListColumn"
        Me.CLTraItmRptDataGridViewiEmployeeColumn.DataPropertyName = "iEmployee"
        Me.CLTraItmRptDataGridViewiEmployeeColumn.HeaderText = "iEmployee"
        Me.CLTraItmRptDataGridViewiEmployeeColumn.Name = "CLTraItmRptDataGridViewiEmployeeColumn"
        Me.CLTraItmRptDataGridViewiMOPColumn.DataPropertyName = "iMOP"
        Me.CLTraItmRptDataGridViewiMOPColumn.HeaderText = "iMOP"
        Me.CLTraItmRptDataGridViewiMOPColumn.Name = "CLTraItmRptDataGridViewiMOPColumn"
        Me.CLTraItmRptDataGridViewiUserColumn.DataPropertyName = "iUser"
        Me.CLTraItmRptDataGridViewiUserColumn.HeaderText = "iUser"
        Me.CLTraItmRptDataGridViewiUserColumn.Name = "CLTraItmRptDataGridViewiUserColumn"
        Me.CLTraItmRptDataGridViewiItemNameColumn.DataPropertyName = "iItemName"
        Me.CLTraItmRptDataGridViewiItemNameColumn.HeaderText = "iItemName"
        Me.CLTraItmRptDataGridViewiItemNameColumn.Name = "CLTraItmRptDataGridViewiItemNameColumn"
        Me.CLTraItmRptDataGridViewiItemOthLangColumn.DataPropertyName = "iItemOthLang"
        Me.CLTraItmRptDataGridViewiItemOthLangColumn.HeaderText = "iItemOthLang"
        Me.CLTraItmRptDataGridViewiItemOthLangColumn.Name = "CLTraItmRptDataGridViewiItemOthLangColumn"
        Me.CLTraItmRptDataGridViewiItemCodeColumn.DataPropertyName = "iItemCode"
        Me.CLTraItmRptDataGridViewiItemCodeColumn.HeaderText = "iItemCode"
        Me.CLTraItmRptDataGridViewiItemCodeColumn.Name = "CLTraItmRptDataGridViewiItemCodeColumn"
        Me.CLTraItmRptDataGridViewiBarcodeColumn.DataPropertyName = "iBarcode"
        Me.CLTraItmRptDataGridViewiBarcodeColumn.HeaderText = "iBarcode"
        Me.CLTraItmRptDataGridViewiBarcodeColumn.Name = "CLTraItmRptDataGridViewiBarcodeColumn"
        Me.CLTraItmRptDataGridViewiModeOfItemColumn.DataPropertyName = "iModeOfItem"
        Me.CLTraItmRptDataGridViewiModeOfItemColumn.HeaderText = "iModeOfItem"
        Me.CLTraItmRptDataGridViewiModeOfItemColumn.Name = "CLTraItmRptDataGridViewiModeOfItemColumn"
        Me.CLTraItmRptDataGridViewiUnitColumn.DataPropertyName = "iUnit"
        Me.CLTraItmRptDataGridViewiUnitColumn.HeaderText = "iUnit"
        Me.CLTraItmRptDataGridViewiUnitColumn.Name = "CLTraItmRptDataGridViewiUnitColumn"
        Me.CLTraItmRptDataGridViewiCategoryColumn.DataPropertyName = "iCategory"
        Me.CLTraItmRptDataGridViewiCategoryColumn.HeaderText = "iCategory"
        Me.CLTraItmRptDataGridViewiCategoryColumn.Name = "CLTraItmRptDataGridViewiCategoryColumn"
        Me.CLTraItmRptDataGridViewiManufacturerColumn.DataPropertyName = "iManufacturer"
        Me.CLTraItmRptDataGridViewiManufacturerColumn.HeaderText = "iManufacturer"
        Me.CLTraItmRptDataGridViewiManufacturerColumn.Name = "CLTraItmRptDataGridViewiManufacturerColumn"
        Me.CLTraItmRptDataGridViewiRackColumn.DataPropertyName = "iRack"
        Me.CLTraItmRptDataGridViewiRackColumn.HeaderText = "iRack"
        Me.CLTraItmRptDataGridViewiRackColumn.Name = "CLTraItmRptDataGridViewiRackColumn"
        Me.CLTraItmRptDataGridViewiSectionColumn.DataPropertyName = "iSection"
        Me.CLTraItmRptDataGridViewiSectionColumn.HeaderText = "iSection"
        Me.CLTraItmRptDataGridViewiSectionColumn.Name = "CLTraItmRptDataGridViewiSectionColumn"
        Me.CLTraItmRptDataGridViewiCountryOfOriginColumn.DataPropertyName = "iCountryOfOrigin"
        Me.CLTraItmRptDataGridViewiCountryOfOriginColumn.HeaderText = "iCountryOfOrigin"
        Me.CLTraItmRptDataGridViewiCountryOfOriginColumn.Name = "CLTraItmRptDataGridViewiCountryOfOriginColumn"
        Me.CLTraItmRptDataGridViewiBatchCodeColumn.DataPropertyName = "iBatchCode"
        Me.CLTraItmRptDataGridViewiBatchCodeColumn.HeaderText = "iBatchCode"
        Me.CLTraItmRptDataGridViewiBatchCodeColumn.Name = "CLTraItmRptDataGridViewiBatchCodeColumn"
        Me.CLTraItmRptDataGridViewiExpiryDateColumn.DataPropertyName = "iExpiryDate"
        Me.CLTraItmRptDataGridViewiExpiryDateColumn.HeaderText = "iExpiryDate"
        Me.CLTraItmRptDataGridViewiExpiryDateColumn.Name = "CLTraItmRptDataGridViewiExpiryDateColumn"
        Me.CLTraItmRptDataGridViewiTaxClassColumn.DataPropertyName = "iTaxClass"
        Me.CLTraItmRptDataGridViewiTaxClassColumn.HeaderText = "iTaxClass"
        Me.CLTraItmRptDataGridViewiTaxClassColumn.Name = "CLTraItmRptDataGridViewiTaxClassColumn"
        Me.CLTraItmRptDataGridViewiTaxPerColumn.DataPropertyName = "iTaxPer"
        Me.CLTraItmRptDataGridViewiTaxPerColumn.HeaderText = "iTaxPer"
        Me.CLTraItmRptDataGridViewiTaxPerColumn.Name = "CLTraItmRptDataGridViewiTaxPerColumn"
        Me.CLTraItmRptDataGridViewiQtyColumn.DataPropertyName = "iQty"
        Me.CLTraItmRptDataGridViewiQtyColumn.HeaderText = "iQty"
        Me.CLTraItmRptDataGridViewiQtyColumn.Name = "CLTraItmRptDataGridViewiQtyColumn"
        Me.CLTraItmRptDataGridViewiRateColumn.DataPropertyName = "iRate"
        Me.CLTraItmRptDataGridViewiRateColumn.HeaderText = "iRate"
        Me.CLTraItmRptDataGridViewiRateColumn.Name = "CLTraItmRptDataGridViewiRateColumn"
        Me.CLTraItmRptDataGridViewiDiscountPerPerItemColumn.DataPropertyName = "iDiscountPerPerItem"
        Me.CLTraItmRptDataGridViewiDiscountPerPerItemColumn.HeaderText = "iDiscountPerPerItem"
        Me.CLTraItmRptDataGridViewiDiscountPerPerItemColumn.Name = "CLTraItmRptDataGridViewiDiscountPerPerItemColumn"
        Me.CLTraItmRptDataGridViewiDiscountAmtPerItemColumn.DataPropertyName = "iDiscountAmtPerItem"
        Me.CLTraItmRptDataGridViewiDiscountAmtPerItemColumn.HeaderText = "iDiscountAmtPerItem"
        Me.CLTraItmRptDataGridViewiDiscountAmtPerItemColumn.Name = "CLTraItmRptDataGridViewiDiscountAmtPerItemColumn"
        Me.CLTraItmRptDataGridViewiTaxableRatePerItemColumn.DataPropertyName = "iTaxableRatePerItem"
        Me.CLTraItmRptDataGridViewiTaxableRatePerItemColumn.HeaderText = "iTaxableRatePerItem"
        Me.CLTraItmRptDataGridViewiTaxableRatePerItemColumn.Name = "CLTraItmRptDataGridViewiTaxableRatePerItemColumn"
        Me.CLTraItmRptDataGridViewiTaxRatePerItemColumn.DataPropertyName = "iTaxRatePerItem"
        Me.CLTraItmRptDataGridViewiTaxRatePerItemColumn.HeaderText = "iTaxRatePerItem"
        Me.CLTraItmRptDataGridViewiTaxRatePerItemColumn.Name = "CLTraItmRptDataGridViewiTaxRatePerItemColumn"
        Me.CLTraItmRptDataGridViewiTaxableRateWithTaxColumn.DataPropertyName = "iTaxableRateWithTax"
        Me.CLTraItmRptDataGridViewiTaxableRateWithTaxColumn.HeaderText = "iTaxableRateWithTax"
        Me.CLTraItmRptDataGridViewiTaxableRateWithTaxColumn.Name = "CLTraItmRptDataGridViewiTaxableRateWithTaxColumn"
        Me.CLTraItmRptDataGridViewiSGSTPerColumn.DataPropertyName = "iSGSTPer"
        Me.CLTraItmRptDataGridViewiSGSTPerColumn.HeaderText = "iSGSTPer"
        Me.CLTraItmRptDataGridViewiSGSTPerColumn.Name = "CLTraItmRptDataGridViewiSGSTPerColumn"
        Me.CLTraItmRptDataGridViewiSGSTAmtColumn.DataPropertyName = "iSGSTAmt"
        Me.CLTraItmRptDataGridViewiSGSTAmtColumn.HeaderText = "iSGSTAmt"
        Me.CLTraItmRptDataGridViewiSGSTAmtColumn.Name = "CLTraItmRptDataGridViewiSGSTAmtColumn"
        Me.CLTraItmRptDataGridViewiCGSTPerColumn.DataPropertyName = "iCGSTPer"
        Me.CLTraItmRptDataGridViewiCGSTPerColumn.HeaderText = "iCGSTPer"
        Me.CLTraItmRptDataGridViewiCGSTPerColumn.Name = "CLTraItmRptDataGridViewiCGSTPerColumn"
        Me.CLTraItmRptDataGridViewiCGSTAmtColumn.DataPropertyName = "iCGSTAmt"
        Me.CLTraItmRptDataGridViewiCGSTAmtColumn.HeaderText = "iCGSTAmt"
        Me.CLTraItmRptDataGridViewiCGSTAmtColumn.Name = "CLTraItmRptDataGridViewiCGSTAmtColumn"
        Me.CLTraItmRptDataGridViewiIGSTPerColumn.DataPropertyName = "iIGSTPer"
        Me.CLTraItmRptDataGridViewiIGSTPerColumn.HeaderText = "iIGSTPer"
        Me.CLTraItmRptDataGridViewiIGSTPerColumn.Name = "CLTraItmRptDataGridViewiIGSTPerColumn"
        Me.CLTraItmRptDataGridViewiIGSTAmtColumn.DataPropertyName = "iIGSTAmt"
        Me.CLTraItmRptDataGridViewiIGSTAmtColumn.HeaderText = "iIGSTAmt"
        Me.CLTraItmRptDataGridViewiIGSTAmtColumn.Name = "CLTraItmRptDataGridViewiIGSTAmtColumn"
        Me.CLTraItmRptDataGridViewiCessPerColumn.DataPropertyName = "iCessPer"
        Me.CLTraItmRptDataGridViewiCessPerColumn.HeaderText = "iCessPer"
        Me.CLTraItmRptDataGridViewiCessPerColumn.Name = "CLTraItmRptDataGridViewiCessPerColumn"
        Me.CLTraItmRptDataGridViewiCessAmtColumn.DataPropertyName = "iCessAmt"
        Me.CLTraItmRptDataGridViewiCessAmtColumn.HeaderText = "iCessAmt"
        Me.CLTraItmRptDataGridViewiCessAmtColumn.Name = "CLTraItmRptDataGridViewiCessAmtColumn"
        Me.CLTraItmRptDataGridViewiGrandTotalColumn.DataPropertyName = "iGrandTotal"
        Me.CLTraItmRptDataGridViewiGrandTotalColumn.HeaderText = "iGrandTotal"
        Me.CLTraItmRptDataGridViewiGrandTotalColumn.Name = "CLTraItmRptDataGridViewiGrandTotalColumn"
        Me.CLTraItmRptDataGridViewiDiscountTotalColumn.DataPropertyName = "iDiscountTotal"
        Me.CLTraItmRptDataGridViewiDiscountTotalColumn.HeaderText = "iDiscountTotal"
        Me.CLTraItmRptDataGridViewiDiscountTotalColumn.Name = "CLTraItmRptDataGridViewiDiscountTotalColumn"
        Me.CLTraItmRptDataGridViewiTaxableTotalColumn.DataPropertyName = "iTaxableTotal"
        Me.CLTraItmRptDataGridViewiTaxableTotalColumn.HeaderText = "iTaxableTotal"
        Me.CLTraItmRptDataGridViewiTaxableTotalColumn.Name = "CLTraItmRptDataGridViewiTaxableTotalColumn"
        Me.CLTraItmRptDataGridViewiTaxTotalColumn.DataPropertyName = "iTaxTotal"
        Me.CLTraItmRptDataGridViewiTaxTotalColumn.HeaderText = "iTaxTotal"
        Me.CLTraItmRptDataGridViewiTaxTotalColumn.Name = "CLTraItmRptDataGridViewiTaxTotalColumn"
        Me.CLTraItmRptDataGridViewiNetTotalColumn.DataPropertyName = "iNetTotal"
        Me.CLTraItmRptDataGridViewiNetTotalColumn.HeaderText = "iNetTotal"
        Me.CLTraItmRptDataGridViewiNetTotalColumn.Name = "CLTraItmRptDataGridViewiNetTotalColumn"
        Me.CLTraItmRptDataGridViewiLineDescriptionColumn.DataPropertyName = "iLineDescription"
        Me.CLTraItmRptDataGridViewiLineDescriptionColumn.HeaderText = "iLineDescription"
        Me.CLTraItmRptDataGridViewiLineDescriptionColumn.Name = "CLTraItmRptDataGridViewiLineDescriptionColumn"
        Me.CLTraItmRptDataGridViewiImportingStatusColumn.DataPropertyName = "iImportingStatus"
        Me.CLTraItmRptDataGridViewiImportingStatusColumn.HeaderText = "iImportingStatus"
        Me.CLTraItmRptDataGridViewiImportingStatusColumn.Name = "CLTraItmRptDataGridViewiImportingStatusColumn"
        Me.CLTraItmRptDataGridViewiCostRateColumn.DataPropertyName = "iCostRate"
        Me.CLTraItmRptDataGridViewiCostRateColumn.HeaderText = "iCostRate"
        Me.CLTraItmRptDataGridViewiCostRateColumn.Name = "CLTraItmRptDataGridViewiCostRateColumn"
        Me.CLTraItmRptDataGridViewiProfitPerqtyColumn.DataPropertyName = "iProfitPerqty"
        Me.CLTraItmRptDataGridViewiProfitPerqtyColumn.HeaderText = "iProfitPerqty"
        Me.CLTraItmRptDataGridViewiProfitPerqtyColumn.Name = "CLTraItmRptDataGridViewiProfitPerqtyColumn"
        Me.CLTraItmRptDataGridViewiProfitTotalColumn.DataPropertyName = "iProfitTotal"
        Me.CLTraItmRptDataGridViewiProfitTotalColumn.HeaderText = "iProfitTotal"
        Me.CLTraItmRptDataGridViewiProfitTotalColumn.Name = "CLTraItmRptDataGridViewiProfitTotalColumn"
        Me.CLTraItmRptDataGridViewiProfitPerColumn.DataPropertyName = "iProfitPer"
        Me.CLTraItmRptDataGridViewiProfitPerColumn.HeaderText = "iProfitPer"
        Me.CLTraItmRptDataGridViewiProfitPerColumn.Name = "CLTraItmRptDataGridViewiProfitPerColumn"
        Me.CLTraItmRptDataGridViewiFreeQtyColumn.DataPropertyName = "iFreeQty"
        Me.CLTraItmRptDataGridViewiFreeQtyColumn.HeaderText = "iFreeQty"
        Me.CLTraItmRptDataGridViewiFreeQtyColumn.Name = "CLTraItmRptDataGridViewiFreeQtyColumn"
        Me.CLTraItmRptDataGridViewiFreeAmtColumn.DataPropertyName = "iFreeAmt"
        Me.CLTraItmRptDataGridViewiFreeAmtColumn.HeaderText = "iFreeAmt"
        Me.CLTraItmRptDataGridViewiFreeAmtColumn.Name = "CLTraItmRptDataGridViewiFreeAmtColumn"
        Me.CLTraItmRptDataGridViewiNonTaxableAmtColumn.DataPropertyName = "iNonTaxableAmt"
        Me.CLTraItmRptDataGridViewiNonTaxableAmtColumn.HeaderText = "iNonTaxableAmt"
        Me.CLTraItmRptDataGridViewiNonTaxableAmtColumn.Name = "CLTraItmRptDataGridViewiNonTaxableAmtColumn"
        Me.CLTraItmRptDataGridViewiStockInHandColumn.DataPropertyName = "iStockInHand"
        Me.CLTraItmRptDataGridViewiStockInHandColumn.HeaderText = "iStockInHand"
        Me.CLTraItmRptDataGridViewiStockInHandColumn.Name = "CLTraItmRptDataGridViewiStockInHandColumn"
        '
        'StkRptWidthRpDataGridView
        '
        Me.StkRptWidthRpDataGridView.AllowUserToAddRows = False
        Me.StkRptWidthRpDataGridView.AutoGenerateColumns = False
        Me.StkRptWidthRpDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.StkRptWidthRpDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StkRptWidthRpDataGridViewsrwrIDColumn, Me.StkRptWidthRpDataGridViewItemNameColumn, Me.StkRptWidthRpDataGridViewItemCodeColumn, Me.StkRptWidthRpDataGridViewItemBarcodeColumn, Me.StkRptWidthRpDataGridViewQtyColumn, Me.StkRptWidthRpDataGridViewUnitColumn, Me.StkRptWidthRpDataGridViewCostRateColumn, Me.StkRptWidthRpDataGridViewSaleRateColumn, Me.StkRptWidthRpDataGridViewWhRateColumn, Me.StkRptWidthRpDataGridViewPricelist1Column, Me.StkRptWidthRpDataGridViewPricelist2Column, Me.StkRptWidthRpDataGridViewPricelist3Column, Me.StkRptWidthRpDataGridViewPricelist4Column, Me.StkRptWidthRpDataGridViewPricelist5Column, Me.StkRptWidthRpDataGridViewCategoryColumn, Me.StkRptWidthRpDataGridViewManufacturerColumn, Me.StkRptWidthRpDataGridViewRackColumn, Me.StkRptWidthRpDataGridViewSectionColumn, Me.StkRptWidthRpDataGridViewStockValueColumn, Me.StkRptWidthRpDataGridViewReOrderLevelColumn, Me.StkRptWidthRpDataGridViewTaxClassColumn, Me.StkRptWidthRpDataGridViewModeColumn})
        Me.StkRptWidthRpDataGridView.DataSource = Me.StkRptWidthRpBindingSource
        Me.StkRptWidthRpDataGridView.Name = "StkRptWidthRpDataGridView"
        Me.StkRptWidthRpDataGridView.Size = New System.Drawing.Size(240, 150)
        Me.StkRptWidthRpDataGridViewsrwrIDColumn.DataPropertyName = "srwrID"
        Me.StkRptWidthRpDataGridViewsrwrIDColumn.HeaderText = "srwrID"
        Me.StkRptWidthRpDataGridViewsrwrIDColumn.Name = "StkRptWidthRpDataGridViewsrwrIDColumn"
        Me.StkRptWidthRpDataGridViewItemNameColumn.DataPropertyName = "ItemName"
        Me.StkRptWidthRpDataGridViewItemNameColumn.HeaderText = "ItemName"
        Me.StkRptWidthRpDataGridViewItemNameColumn.Name = "StkRptWidthRpDataGridViewItemNameColumn"
        Me.StkRptWidthRpDataGridViewItemCodeColumn.DataPropertyName = "ItemCode"
        Me.StkRptWidthRpDataGridViewItemCodeColumn.HeaderText = "ItemCode"
        Me.StkRptWidthRpDataGridViewItemCodeColumn.Name = "StkRptWidthRpDataGridViewItemCodeColumn"
        Me.StkRptWidthRpDataGridViewItemBarcodeColumn.DataPropertyName = "ItemBarcode"
        Me.StkRptWidthRpDataGridViewItemBarcodeColumn.HeaderText = "ItemBarcode"
        Me.StkRptWidthRpDataGridViewItemBarcodeColumn.Name = "StkRptWidthRpDataGridViewItemBarcodeColumn"
        Me.StkRptWidthRpDataGridViewQtyColumn.DataPropertyName = "Qty"
        Me.StkRptWidthRpDataGridViewQtyColumn.HeaderText = "Qty"
        Me.StkRptWidthRpDataGridViewQtyColumn.Name = "StkRptWidthRpDataGridViewQtyColumn"
        Me.StkRptWidthRpDataGridViewUnitColumn.DataPropertyName = "Unit"
        Me.StkRptWidthRpDataGridViewUnitColumn.HeaderText = "Unit"
        Me.StkRptWidthRpDataGridViewUnitColumn.Name = "StkRptWidthRpDataGridViewUnitColumn"
        Me.StkRptWidthRpDataGridViewCostRateColumn.DataPropertyName = "CostRate"
        Me.StkRptWidthRpDataGridViewCostRateColumn.HeaderText = "CostRate"
        Me.StkRptWidthRpDataGridViewCostRateColumn.Name = "StkRptWidthRpDataGridViewCostRateColumn"
        Me.StkRptWidthRpDataGridViewSaleRateColumn.DataPropertyName = "SaleRate"
        Me.StkRptWidthRpDataGridViewSaleRateColumn.HeaderText = "SaleRate"
        Me.StkRptWidthRpDataGridViewSaleRateColumn.Name = "StkRptWidthRpDataGridViewSaleRateColumn"
        Me.StkRptWidthRpDataGridViewWhRateColumn.DataPropertyName = "WhRate"
        Me.StkRptWidthRpDataGridViewWhRateColumn.HeaderText = "WhRate"
        Me.StkRptWidthRpDataGridViewWhRateColumn.Name = "StkRptWidthRpDataGridViewWhRateColumn"
        Me.StkRptWidthRpDataGridViewPricelist1Column.DataPropertyName = "Pricelist1"
        Me.StkRptWidthRpDataGridViewPricelist1Column.HeaderText = "Pricelist1"
        Me.StkRptWidthRpDataGridViewPricelist1Column.Name = "StkRptWidthRpDataGridViewPricelist1Column"
        Me.StkRptWidthRpDataGridViewPricelist2Column.DataPropertyName = "Pricelist2"
        Me.StkRptWidthRpDataGridViewPricelist2Column.HeaderText = "Pricelist2"
        Me.StkRptWidthRpDataGridViewPricelist2Column.Name = "StkRptWidthRpDataGridViewPricelist2Column"
        Me.StkRptWidthRpDataGridViewPricelist3Column.DataPropertyName = "Pricelist3"
        Me.StkRptWidthRpDataGridViewPricelist3Column.HeaderText = "Pricelist3"
        Me.StkRptWidthRpDataGridViewPricelist3Column.Name = "StkRptWidthRpDataGridViewPricelist3Column"
        Me.StkRptWidthRpDataGridViewPricelist4Column.DataPropertyName = "Pricelist4"
        Me.StkRptWidthRpDataGridViewPricelist4Column.HeaderText = "Pricelist4"
        Me.StkRptWidthRpDataGridViewPricelist4Column.Name = "StkRptWidthRpDataGridViewPricelist4Column"
        Me.StkRptWidthRpDataGridViewPricelist5Column.DataPropertyName = "Pricelist5"
        Me.StkRptWidthRpDataGridViewPricelist5Column.HeaderText = "Pricelist5"
        Me.StkRptWidthRpDataGridViewPricelist5Column.Name = "StkRptWidthRpDataGridViewPricelist5Column"
        Me.StkRptWidthRpDataGridViewCategoryColumn.DataPropertyName = "Category"
        Me.StkRptWidthRpDataGridViewCategoryColumn.HeaderText = "Category"
        Me.StkRptWidthRpDataGridViewCategoryColumn.Name = "StkRptWidthRpDataGridViewCategoryColumn"
        Me.StkRptWidthRpDataGridViewManufacturerColumn.DataPropertyName = "Manufacturer"
        Me.StkRptWidthRpDataGridViewManufacturerColumn.HeaderText = "Manufacturer"
        Me.StkRptWidthRpDataGridViewManufacturerColumn.Name = "StkRptWidthRpDataGridViewManufacturerColumn"
        Me.StkRptWidthRpDataGridViewRackColumn.DataPropertyName = "Rack"
        Me.StkRptWidthRpDataGridViewRackColumn.HeaderText = "Rack"
        Me.StkRptWidthRpDataGridViewRackColumn.Name = "StkRptWidthRpDataGridViewRackColumn"
        Me.StkRptWidthRpDataGridViewSectionColumn.DataPropertyName = "Section"
        Me.StkRptWidthRpDataGridViewSectionColumn.HeaderText = "Section"
        Me.StkRptWidthRpDataGridViewSectionColumn.Name = "StkRptWidthRpDataGridViewSectionColumn"
        Me.StkRptWidthRpDataGridViewStockValueColumn.DataPropertyName = "StockValue"
        Me.StkRptWidthRpDataGridViewStockValueColumn.HeaderText = "StockValue"
        Me.StkRptWidthRpDataGridViewStockValueColumn.Name = "StkRptWidthRpDataGridViewStockValueColumn"
        Me.StkRptWidthRpDataGridViewReOrderLevelColumn.DataPropertyName = "ReOrderLevel"
        Me.StkRptWidthRpDataGridViewReOrderLevelColumn.HeaderText = "ReOrderLevel"
        Me.StkRptWidthRpDataGridViewReOrderLevelColumn.Name = "StkRptWidthRpDataGridViewReOrderLevelColumn"
        Me.StkRptWidthRpDataGridViewTaxClassColumn.DataPropertyName = "TaxClass"
        Me.StkRptWidthRpDataGridViewTaxClassColumn.HeaderText = "TaxClass"
        Me.StkRptWidthRpDataGridViewTaxClassColumn.Name = "StkRptWidthRpDataGridViewTaxClassColumn"
        Me.StkRptWidthRpDataGridViewModeColumn.DataPropertyName = "Mode"
        Me.StkRptWidthRpDataGridViewModeColumn.HeaderText = "Mode"
        Me.StkRptWidthRpDataGridViewModeColumn.Name = "StkRptWidthRpDataGridViewModeColumn"
        '
        'InquiryStatusTblDataGridView
        '
        Me.InquiryStatusTblDataGridView.AllowUserToAddRows = False
        Me.InquiryStatusTblDataGridView.AutoGenerateColumns = False
        Me.InquiryStatusTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.InquiryStatusTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.InquiryStatusTblDataGridViewinqIDColumn, Me.InquiryStatusTblDataGridViewinqTittleColumn, Me.InquiryStatusTblDataGridViewinqCountColumn})
        Me.InquiryStatusTblDataGridView.DataSource = Me.InquiryStatusTblBindingSource
        Me.InquiryStatusTblDataGridView.Name = "InquiryStatusTblDataGridView"
        Me.InquiryStatusTblDataGridView.Size = New System.Drawing.Size(240, 150)
        Me.InquiryStatusTblDataGridViewinqIDColumn.DataPropertyName = "inqID"
        Me.InquiryStatusTblDataGridViewinqIDColumn.HeaderText = "inqID"
        Me.InquiryStatusTblDataGridViewinqIDColumn.Name = "InquiryStatusTblDataGridViewinqIDColumn"
        Me.InquiryStatusTblDataGridViewinqTittleColumn.DataPropertyName = "inqTittle"
        Me.InquiryStatusTblDataGridViewinqTittleColumn.HeaderText = "inqTittle"
        Me.InquiryStatusTblDataGridViewinqTittleColumn.Name = "InquiryStatusTblDataGridViewinqTittleColumn"
        Me.InquiryStatusTblDataGridViewinqCountColumn.DataPropertyName = "inqCount"
        Me.InquiryStatusTblDataGridViewinqCountColumn.HeaderText = "inqCount"
        Me.InquiryStatusTblDataGridViewinqCountColumn.Name = "InquiryStatusTblDataGridViewinqCountColumn"
        '
        'BatchAutoGenDataGridView
        '
        Me.BatchAutoGenDataGridView.AllowUserToAddRows = False
        Me.BatchAutoGenDataGridView.AutoGenerateColumns = False
        Me.BatchAutoGenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BatchAutoGenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BatchAutoGenDataGridViewBatchAutoIDColumn, Me.BatchAutoGenDataGridViewAutoBatENorDisColumn, Me.BatchAutoGenDataGridViewAutoBatchPrefixColumn, Me.BatchAutoGenDataGridViewAutoBatchStatNoColumn})
        Me.BatchAutoGenDataGridView.DataSource = Me.BatchAutoGenBindingSource
        Me.BatchAutoGenDataGridView.Name = "BatchAutoGenDataGridView"
        Me.BatchAutoGenDataGridView.Size = New System.Drawing.Size(240, 150)
        Me.BatchAutoGenDataGridViewBatchAutoIDColumn.DataPropertyName = "BatchAutoID"
        Me.BatchAutoGenDataGridViewBatchAutoIDColumn.HeaderText = "BatchAutoID"
        Me.BatchAutoGenDataGridViewBatchAutoIDColumn.Name = "BatchAutoGenDataGridViewBatchAutoIDColumn"
        Me.BatchAutoGenDataGridViewAutoBatENorDisColumn.DataPropertyName = "AutoBatENorDis"
        Me.BatchAutoGenDataGridViewAutoBatENorDisColumn.HeaderText = "AutoBatENorDis"
        Me.BatchAutoGenDataGridViewAutoBatENorDisColumn.Name = "BatchAutoGenDataGridViewAutoBatENorDisColumn"
        Me.BatchAutoGenDataGridViewAutoBatchPrefixColumn.DataPropertyName = "AutoBatchPrefix"
        Me.BatchAutoGenDataGridViewAutoBatchPrefixColumn.HeaderText = "AutoBatchPrefix"
        Me.BatchAutoGenDataGridViewAutoBatchPrefixColumn.Name = "BatchAutoGenDataGridViewAutoBatchPrefixColumn"
        Me.BatchAutoGenDataGridViewAutoBatchStatNoColumn.DataPropertyName = "AutoBatchStatNo"
        Me.BatchAutoGenDataGridViewAutoBatchStatNoColumn.HeaderText = "AutoBatchStatNo"
        Me.BatchAutoGenDataGridViewAutoBatchStatNoColumn.Name = "BatchAutoGenDataGridViewAutoBatchStatNoColumn"
        '
        'VoucherNameTextBox
        '
        Me.VoucherNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherNamesTBLBindingSource, "VoucherName", True))
        Me.VoucherNameTextBox.Name = "VoucherNameTextBox"
        '
        'VoucherTypeVCTextBox
        '
        Me.VoucherTypeVCTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherNamesTBLBindingSource, "VoucherTypeVC", True))
        Me.VoucherTypeVCTextBox.Name = "VoucherTypeVCTextBox"
        '
        'DBUpdStatusTextBox
        '
        Me.DBUpdStatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DBverTBLBindingSource, "DBUpdStatus", True))
        Me.DBUpdStatusTextBox.Name = "DBUpdStatusTextBox"
        '
        'RefVoucherTextBox
        '
        Me.RefVoucherTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCRefHeadBindingSource, "RefVoucher", True))
        Me.RefVoucherTextBox.Name = "RefVoucherTextBox"
        '
        'StockLocBranchTextBox
        '
        Me.StockLocBranchTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StockLocationHeadBindingSource, "StockLocBranch", True))
        Me.StockLocBranchTextBox.Name = "StockLocBranchTextBox"
        '
        'StockLocationNameTextBox
        '
        Me.StockLocationNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StockLocationHeadBindingSource, "StockLocationName", True))
        Me.StockLocationNameTextBox.Name = "StockLocationNameTextBox"
        '
        'PartyAreaNameTextBox
        '
        Me.PartyAreaNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AreaPartyTBLBindingSource, "PartyAreaName", True))
        Me.PartyAreaNameTextBox.Name = "PartyAreaNameTextBox"
        '
        'PartyAreaDelDriverTextBox
        '
        Me.PartyAreaDelDriverTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AreaPartyTBLBindingSource, "PartyAreaDelDriver", True))
        Me.PartyAreaDelDriverTextBox.Name = "PartyAreaDelDriverTextBox"
        '
        'UpdNameTextBox
        '
        Me.UpdNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataEntryUpdBindingSource, "UpdName", True))
        Me.UpdNameTextBox.Name = "UpdNameTextBox"
        '
        'StatusTextBox
        '
        Me.StatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataEntryUpdBindingSource, "Status", True))
        Me.StatusTextBox.Name = "StatusTextBox"
        '
        'TAXCatShorNameTextBox
        '
        Me.TAXCatShorNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TaxCategoryHeadBindingSource, "TAXCatShorName", True))
        Me.TAXCatShorNameTextBox.Name = "TAXCatShorNameTextBox"
        '
        'CurrencyTextBox
        '
        Me.CurrencyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CurrencyHeadBindingSource, "Currency", True))
        Me.CurrencyTextBox.Name = "CurrencyTextBox"
        '
        'GroupNameTextBox
        '
        Me.GroupNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountGroupHeadBindingSource, "GroupName", True))
        Me.GroupNameTextBox.Name = "GroupNameTextBox"
        '
        'TaxSpecifcIDTextBox
        '
        Me.TaxSpecifcIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TaxHeadTblBindingSource, "TaxSpecifcID", True))
        Me.TaxSpecifcIDTextBox.Name = "TaxSpecifcIDTextBox"
        '
        'LedDisplayNameTextBox
        '
        Me.LedDisplayNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedDisplayName", True))
        Me.LedDisplayNameTextBox.Name = "LedDisplayNameTextBox"
        '
        'DBVerTextBox
        '
        Me.DBVerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DBverTBLBindingSource, "DBVer", True))
        Me.DBVerTextBox.Name = "DBVerTextBox"
        '
        'BranchNameTextBox
        '
        Me.BranchNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BranchHeadTblBindingSource, "BranchName", True))
        Me.BranchNameTextBox.Name = "BranchNameTextBox"
        '
        'VoucherBranchTextBox
        '
        Me.VoucherBranchTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "VoucherBranch", True))
        Me.VoucherBranchTextBox.Name = "VoucherBranchTextBox"
        '
        'UserNameTextBox
        '
        Me.UserNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserAcc2BindingSource, "UserName", True))
        Me.UserNameTextBox.Name = "UserNameTextBox"
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserAcc2BindingSource, "Password", True))
        Me.PasswordTextBox.Name = "PasswordTextBox"
        '
        'UserRollTextBox
        '
        Me.UserRollTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserAcc2BindingSource, "UserRoll", True))
        Me.UserRollTextBox.Name = "UserRollTextBox"
        '
        'UsrBranchTextBox
        '
        Me.UsrBranchTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserAcc2BindingSource, "UsrBranch", True))
        Me.UsrBranchTextBox.Name = "UsrBranchTextBox"
        '
        'PrmIDTextBox
        '
        Me.PrmIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "PrmID", True))
        Me.PrmIDTextBox.Name = "PrmIDTextBox"
        '
        'PerUserNameTextBox
        '
        Me.PerUserNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "PerUserName", True))
        Me.PerUserNameTextBox.Name = "PerUserNameTextBox"
        '
        'PViewTextBox
        '
        Me.PViewTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "PView", True))
        Me.PViewTextBox.Name = "PViewTextBox"
        '
        'PNewTextBox
        '
        Me.PNewTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "PNew", True))
        Me.PNewTextBox.Name = "PNewTextBox"
        '
        'PEditTextBox
        '
        Me.PEditTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "PEdit", True))
        Me.PEditTextBox.Name = "PEditTextBox"
        '
        'PDeleteTextBox
        '
        Me.PDeleteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "PDelete", True))
        Me.PDeleteTextBox.Name = "PDeleteTextBox"
        '
        'PViewPreviousTextBox
        '
        Me.PViewPreviousTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "PViewPrevious", True))
        Me.PViewPreviousTextBox.Name = "PViewPreviousTextBox"
        '
        'PPrintTextBox
        '
        Me.PPrintTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "PPrint", True))
        Me.PPrintTextBox.Name = "PPrintTextBox"
        '
        'POptionsTextBox
        '
        Me.POptionsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "POptions", True))
        Me.POptionsTextBox.Name = "POptionsTextBox"
        '
        'PImportTextBox
        '
        Me.PImportTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "PImport", True))
        Me.PImportTextBox.Name = "PImportTextBox"
        '
        'PAttachTextBox
        '
        Me.PAttachTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "PAttach", True))
        Me.PAttachTextBox.Name = "PAttachTextBox"
        '
        'PExtraAccTextBox
        '
        Me.PExtraAccTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "PExtraAcc", True))
        Me.PExtraAccTextBox.Name = "PExtraAccTextBox"
        '
        'PShowProfitTextBox
        '
        Me.PShowProfitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "PShowProfit", True))
        Me.PShowProfitTextBox.Name = "PShowProfitTextBox"
        '
        'PBillWiseSettleTextBox
        '
        Me.PBillWiseSettleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "PBillWiseSettle", True))
        Me.PBillWiseSettleTextBox.Name = "PBillWiseSettleTextBox"
        '
        'PDateEditTextBox
        '
        Me.PDateEditTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "PDateEdit", True))
        Me.PDateEditTextBox.Name = "PDateEditTextBox"
        '
        'PItemDiscPerTextBox
        '
        Me.PItemDiscPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "PItemDiscPer", True))
        Me.PItemDiscPerTextBox.Name = "PItemDiscPerTextBox"
        '
        'PItemDiscAmtTextBox
        '
        Me.PItemDiscAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "PItemDiscAmt", True))
        Me.PItemDiscAmtTextBox.Name = "PItemDiscAmtTextBox"
        '
        'PBillDiscAmtTextBox
        '
        Me.PBillDiscAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "PBillDiscAmt", True))
        Me.PBillDiscAmtTextBox.Name = "PBillDiscAmtTextBox"
        '
        'PBillDiscPerTextBox
        '
        Me.PBillDiscPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "PBillDiscPer", True))
        Me.PBillDiscPerTextBox.Name = "PBillDiscPerTextBox"
        '
        'PVoucherTextBox
        '
        Me.PVoucherTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "PVoucher", True))
        Me.PVoucherTextBox.Name = "PVoucherTextBox"
        '
        'DBLastUpdTextBox
        '
        Me.DBLastUpdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DBverTBLBindingSource, "DBLastUpd", True))
        Me.DBLastUpdTextBox.Name = "DBLastUpdTextBox"
        '
        'InqTittleTextBox
        '
        Me.InqTittleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InquiryStatusTblBindingSource, "inqTittle", True))
        Me.InqTittleTextBox.Name = "InqTittleTextBox"
        '
        'LedNameTextBox
        '
        Me.LedNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedName", True))
        Me.LedNameTextBox.Name = "LedNameTextBox"
        Me.VoucherNamesBtn.Name = "VoucherNamesBtn"
        Me.VoucherNamesBtn.Text = "VoucherNamesBtn"
        Me.SectionBTN.Name = "SectionBTN"
        Me.SectionBTN.Text = "SectionBTN"
        Me.ProjectLBLBtn.Name = "ProjectLBLBtn"
        Me.ProjectLBLBtn.Text = "ProjectLBLBtn"
        Me.VCcusRef.Name = "VCcusRef"
        Me.VCcusRef.Text = "VCcusRef"
        Me.Button1.Name = "Button1"
        Me.Button1.Text = "Update"
        Me.ProductionBtn.Name = "ProductionBtn"
        Me.ProductionBtn.Text = "ProductionBtn"
        Me.AdminBtn.Name = "AdminBtn"
        Me.AdminBtn.Text = "AdminBtn"
        Me.PermissionBtn.Name = "PermissionBtn"
        Me.PermissionBtn.Text = "PermissionBtn"
        Me.StkReptShow.Name = "StkReptShow"
        Me.StkReptShow.Text = "StkReptShow"
        Me.TRSingleShow.Name = "TRSingleShow"
        Me.TRSingleShow.Text = "TRSingleShow"
        Me.TransactionShowBtn.Name = "TransactionShowBtn"
        Me.TransactionShowBtn.Text = "TransactionShowBtn"
        Me.AccGroupBtn.Name = "AccGroupBtn"
        Me.AccGroupBtn.Text = "AccGroupBtn"
        Me.TaxClassBtn.Name = "TaxClassBtn"
        Me.TaxClassBtn.Text = "TaxClassBtn"
        Me.LedDisplayName.Name = "LedDisplayName"
        Me.LedDisplayName.Text = "LedDisplayName"
        Me.SerialsBTN.Name = "SerialsBTN"
        Me.SerialsBTN.Text = "SerialsBTN"
        Me.PricePercent.Name = "PricePercent"
        Me.PricePercent.Text = "PricePercent"
        Me.SerialLedBtn.Name = "SerialLedBtn"
        Me.SerialLedBtn.Text = "SerialLedBtn"
        Me.inquiryStatus.Name = "inquiryStatus"
        Me.inquiryStatus.Text = "inquiryStatus"
        Me.BatchAutoGenBtn.Name = "BatchAutoGenBtn"
        Me.BatchAutoGenBtn.Text = "BatchAutoGenBtn"
        Me.Button1.Enabled = False
        '
        'EndTimer
        '
        Me.EndTimer.Enabled = True
        Me.EndTimer.Interval = 1000
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Controls.Add(Me.Button1)
        Me.FlowLayoutPanel1.Controls.Add(Me.VoucherNamesBtn)
        Me.FlowLayoutPanel1.Controls.Add(Me.SectionBTN)
        Me.FlowLayoutPanel1.Controls.Add(Me.ProjectLBLBtn)
        Me.FlowLayoutPanel1.Controls.Add(Me.VCcusRef)
        Me.FlowLayoutPanel1.Controls.Add(Me.ProductionBtn)
        Me.FlowLayoutPanel1.Controls.Add(Me.AdminBtn)
        Me.FlowLayoutPanel1.Controls.Add(Me.PermissionBtn)
        Me.FlowLayoutPanel1.Controls.Add(Me.StkReptShow)
        Me.FlowLayoutPanel1.Controls.Add(Me.TRSingleShow)
        Me.FlowLayoutPanel1.Controls.Add(Me.TransactionShowBtn)
        Me.FlowLayoutPanel1.Controls.Add(Me.AccGroupBtn)
        Me.FlowLayoutPanel1.Controls.Add(Me.TaxClassBtn)
        Me.FlowLayoutPanel1.Controls.Add(Me.LedDisplayName)
        Me.FlowLayoutPanel1.Controls.Add(Me.SerialsBTN)
        Me.FlowLayoutPanel1.Controls.Add(Me.PricePercent)
        Me.FlowLayoutPanel1.Controls.Add(Me.SerialLedBtn)
        Me.FlowLayoutPanel1.Controls.Add(Me.inquiryStatus)
        Me.FlowLayoutPanel1.Controls.Add(Me.BatchAutoGenBtn)
        Me.FlowLayoutPanel1.Controls.Add(Me.VoucherNameTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.VoucherTypeVCTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.DBUpdStatusTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.RefVoucherTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.StockLocBranchTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.StockLocationNameTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.PartyAreaNameTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.PartyAreaDelDriverTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.UpdNameTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.StatusTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.TAXCatShorNameTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.CurrencyTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.GroupNameTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.TaxSpecifcIDTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.LedDisplayNameTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.DBVerTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.BranchNameTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.VoucherBranchTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.UserNameTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.PasswordTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.UserRollTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.UsrBranchTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.PrmIDTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.PerUserNameTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.PViewTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.PNewTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.PEditTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.PDeleteTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.PViewPreviousTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.PPrintTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.POptionsTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.PImportTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.PAttachTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.PExtraAccTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.PShowProfitTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.PBillWiseSettleTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.PDateEditTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.PItemDiscPerTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.PItemDiscAmtTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.PBillDiscAmtTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.PBillDiscPerTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.PVoucherTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.DBLastUpdTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.InqTittleTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.LedNameTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.VoucherNamesTBLDataGridView)
        Me.FlowLayoutPanel1.Controls.Add(Me.SectionsTBLDataGridView)
        Me.FlowLayoutPanel1.Controls.Add(Me.ProjectLabelsTBLDataGridView)
        Me.FlowLayoutPanel1.Controls.Add(Me.VCRefHeadDataGridView)
        Me.FlowLayoutPanel1.Controls.Add(Me.CLTraSingleRptDataGridView)
        Me.FlowLayoutPanel1.Controls.Add(Me.StockLocationHeadDataGridView)
        Me.FlowLayoutPanel1.Controls.Add(Me.SMSSettingsTBLDataGridView)
        Me.FlowLayoutPanel1.Controls.Add(Me.TaxCategoryHeadDataGridView)
        Me.FlowLayoutPanel1.Controls.Add(Me.CurrencyHeadDataGridView)
        Me.FlowLayoutPanel1.Controls.Add(Me.AccountGroupHeadDataGridView)
        Me.FlowLayoutPanel1.Controls.Add(Me.TaxHeadTblDataGridView)
        Me.FlowLayoutPanel1.Controls.Add(Me.LedgerHeadTblDataGridView)
        Me.FlowLayoutPanel1.Controls.Add(Me.SerialsTBLDataGridView)
        Me.FlowLayoutPanel1.Controls.Add(Me.ItemHeadSettingsDataGridView)
        Me.FlowLayoutPanel1.Controls.Add(Me.SerialsLedTBLDataGridView)
        Me.FlowLayoutPanel1.Controls.Add(Me.BranchHeadTblDataGridView)
        Me.FlowLayoutPanel1.Controls.Add(Me.VoucherSettingTBLDataGridView)
        Me.FlowLayoutPanel1.Controls.Add(Me.UserAcc2DataGridView)
        Me.FlowLayoutPanel1.Controls.Add(Me.CLTraItmRptDataGridView)
        Me.FlowLayoutPanel1.Controls.Add(Me.StkRptWidthRpDataGridView)
        Me.FlowLayoutPanel1.Controls.Add(Me.InquiryStatusTblDataGridView)
        Me.FlowLayoutPanel1.Controls.Add(Me.BatchAutoGenDataGridView)
        '
        'Update2Frm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.DBverTBLBindingNavigator)
        Me.Name = "Update2Frm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Updating Database"
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherSettingTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserAcc2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsrPrmissBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DBverTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockLocationHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AreaPartyTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataEntryUpdBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SMSSettingsTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxCategoryHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrencyHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountGroupHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SerialsTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemHeadSettingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SerialsLedTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherNamesTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SectionsTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectLabelsTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VCRefHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CLTraSingleRptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CLTraItmRptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StkRptWidthRpBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InquiryStatusTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatchAutoGenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherNamesTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SectionsTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectLabelsTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VCRefHeadDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CLTraSingleRptDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockLocationHeadDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SMSSettingsTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxCategoryHeadDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrencyHeadDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountGroupHeadDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxHeadTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SerialsTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemHeadSettingsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SerialsLedTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranchHeadTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherSettingTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserAcc2DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CLTraItmRptDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StkRptWidthRpDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InquiryStatusTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatchAutoGenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents VoucherNamesTBLDataGridViewSMSVCIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VoucherNamesTBLDataGridViewVoucherNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VoucherNamesTBLDataGridViewVcTypeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VoucherNamesTBLDataGridViewVoucherTypeVCColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SectionsTBLDataGridViewSectIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SectionsTBLDataGridViewSectionNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProjectLabelsTBLDataGridViewPrCsIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProjectLabelsTBLDataGridViewPrSerialNumberColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProjectLabelsTBLDataGridViewPrDescriptionColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProjectLabelsTBLDataGridViewPrCustomerNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProjectLabelsTBLDataGridViewPrCustomerContactColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProjectLabelsTBLDataGridViewPrCustomerAddressColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProjectLabelsTBLDataGridViewPrJobLocationColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProjectLabelsTBLDataGridViewPrStartDateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProjectLabelsTBLDataGridViewPrEndDateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProjectLabelsTBLDataGridViewPrReferanceColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProjectLabelsTBLDataGridViewPrSupervisorColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProjectLabelsTBLDataGridViewPrAssignedPersonColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProjectLabelsTBLDataGridViewPrEstAmtColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProjectLabelsTBLDataGridViewPrNotesColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProjectLabelsTBLDataGridViewPrCustom1Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProjectLabelsTBLDataGridViewPrCustom2Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProjectLabelsTBLDataGridViewPrCustom3Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProjectLabelsTBLDataGridViewPrCustom4Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProjectLabelsTBLDataGridViewPrCustom5Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VCRefHeadDataGridViewVRIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VCRefHeadDataGridViewHRef1Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VCRefHeadDataGridViewHRef2Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VCRefHeadDataGridViewHRef3Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VCRefHeadDataGridViewHRef4Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VCRefHeadDataGridViewHRef5Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VCRefHeadDataGridViewHRef6Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VCRefHeadDataGridViewHRef7Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VCRefHeadDataGridViewHRef8Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VCRefHeadDataGridViewHRef9Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VCRefHeadDataGridViewHRef10Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VCRefHeadDataGridViewRefVoucherColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewCLSRIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewSDateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewSVoucherColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewSVoucherTypeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewSBranchColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewSDestBranchColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewSInvNoColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewSPartyColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewSTaxNoColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewSReferenceColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewSPriceListColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewSEmployeeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewSUserColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewSTotalQtyColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewSGrandTotalColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewSDiscountColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewSTaxableAmtColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewSNonTaxableAmtColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewSTaxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewSNetAmountColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewSMOPColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewSMOPCashACColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewSMOPCashAmtColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewSMOPBankACColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewSMOPBankAmtColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewSMOPCreditACColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewSMOPCreditAmtColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewSExtraAccountColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewSExtraACDetailsColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewSExtraAccAmtColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewSNetMinExtraAccColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewSNarrationColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewSImportingStatusColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewSSGSTColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewSCGSTColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewSIGSTColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewSCessColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewSPartyStateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewSStateCodeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewSTransactionTypeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewSBusinessTypeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewSPrifitColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewiSProfitPerColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewiSFreeQtyColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraSingleRptDataGridViewiSFreeAmtColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StockLocationHeadDataGridViewLocIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StockLocationHeadDataGridViewStockLocBranchColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StockLocationHeadDataGridViewStockLocationNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StockLocationHeadDataGridViewStockLocationQtyColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StockLocationHeadDataGridViewLocationStkINColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StockLocationHeadDataGridViewLocationStkOUTColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SMSSettingsTBLDataGridViewSMSSetIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SMSSettingsTBLDataGridViewSMSSetWebsiteColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SMSSettingsTBLDataGridViewSMSSetAPI1Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SMSSettingsTBLDataGridViewSMSSetUserNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SMSSettingsTBLDataGridViewSMSSetAPI2Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SMSSettingsTBLDataGridViewSMSSetPasswordColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SMSSettingsTBLDataGridViewSMSSetAPI3Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SMSSettingsTBLDataGridViewSMSSetSMSTxtColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SMSSettingsTBLDataGridViewSMSSetAPI4Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SMSSettingsTBLDataGridViewSMSSetMobNoColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SMSSettingsTBLDataGridViewSMSSetAPI5Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SMSSettingsTBLDataGridViewSMSSettCountryCodeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SMSSettingsTBLDataGridViewSMSSenderColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SMSSettingsTBLDataGridViewSMSSenderCodeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxCategoryHeadDataGridViewTAXCatIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxCategoryHeadDataGridViewTAXCatShorNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxCategoryHeadDataGridViewTAXCatDiscriptionColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxCategoryHeadDataGridViewTAXCatShortNoColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxCategoryHeadDataGridViewTAXCatCountryColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxCategoryHeadDataGridViewTAXCATAmountColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxCategoryHeadDataGridViewTAXCATAdjustmentColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxCategoryHeadDataGridViewTAXCATVatAmtColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxCategoryHeadDataGridViewTAXCatSortingColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CurrencyHeadDataGridViewCurrencyIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CurrencyHeadDataGridViewCurrencyColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CurrencyHeadDataGridViewCurrAmountColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CurrencyHeadDataGridViewCurrInwMajorColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CurrencyHeadDataGridViewCurrInwMinorColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CurrencyHeadDataGridViewCurrDecimalPlaceColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccountGroupHeadDataGridViewAcGroupIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccountGroupHeadDataGridViewGroupNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccountGroupHeadDataGridViewGrupUnderColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccountGroupHeadDataGridViewGroupActColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxHeadTblDataGridViewTaxMnIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxHeadTblDataGridViewTaxSpecifcIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxHeadTblDataGridViewPurchaseVATPerColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxHeadTblDataGridViewSalesVatPerColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxHeadTblDataGridViewCGSTPerColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxHeadTblDataGridViewSGSTPerColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxHeadTblDataGridViewIGSTPerColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxHeadTblDataGridViewCessPerColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxHeadTblDataGridViewTCDiscriptionColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SerialsTBLDataGridViewSLIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SerialsTBLDataGridViewItemCodeStatusColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SerialsTBLDataGridViewItemCodePrefixColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SerialsTBLDataGridViewItemCodeStartingColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SerialsTBLDataGridViewBarcodeStatusColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SerialsTBLDataGridViewBarcodePrefixColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SerialsTBLDataGridViewBarcodeStaringColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SerialsTBLDataGridViewItemCodeAvoidSpecialCharColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemHeadSettingsDataGridViewISIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemHeadSettingsDataGridViewSalesRatePercentageColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemHeadSettingsDataGridViewWholeSaleRatePercentageColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemHeadSettingsDataGridViewMRPRatePercentageColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemHeadSettingsDataGridViewMINRatePercentageColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemHeadSettingsDataGridViewMAXRatePercentageColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SerialsLedTBLDataGridViewSLLedIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SerialsLedTBLDataGridViewLedGenStatusColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SerialsLedTBLDataGridViewLedPrefixColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SerialsLedTBLDataGridViewLedStartingColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BranchHeadTblDataGridViewBranchIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BranchHeadTblDataGridViewBranchNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BranchHeadTblDataGridViewBranchQtyColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BranchHeadTblDataGridViewBranchUnitColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BranchHeadTblDataGridViewBranchBackColorColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BranchHeadTblDataGridViewBranchStkINColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BranchHeadTblDataGridViewBranchStkOUTColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BranchHeadTblDataGridViewTotalTrColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BranchHeadTblDataGridViewCashTrColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BranchHeadTblDataGridViewBankTrColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BranchHeadTblDataGridViewCreditTrColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BranchHeadTblDataGridViewProfitTrColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BranchHeadTblDataGridViewBranchIsEnableColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BranchHeadTblDataGridViewCustomsVATPercentageColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BranchHeadTblDataGridViewCustomsDutyPercentageColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserAcc2DataGridViewUsrIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserAcc2DataGridViewUserNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserAcc2DataGridViewPasswordColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserAcc2DataGridViewUserRollColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserAcc2DataGridViewUsrBranchColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserAcc2DataGridViewAllowedPCColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserAcc2DataGridViewBranchAccessColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserAcc2DataGridViewUsrPinColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserAcc2DataGridViewCopyBranchColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserAcc2DataGridViewCopyVoucherColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserAcc2DataGridViewCopyVoucherNumberColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserAcc2DataGridViewUserAppAccessColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserAcc2DataGridViewUserGroupColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewCLTIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiDateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiBranchColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiVoucherColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiVoucherTypeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiInvNoColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiPartyColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiTaxNoColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiReferenceColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiPriceListColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiEmployeeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiMOPColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiUserColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiItemNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiItemOthLangColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiItemCodeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiBarcodeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiModeOfItemColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiUnitColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiCategoryColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiManufacturerColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiRackColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiSectionColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiCountryOfOriginColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiBatchCodeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiExpiryDateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiTaxClassColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiTaxPerColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiQtyColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiRateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiDiscountPerPerItemColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiDiscountAmtPerItemColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiTaxableRatePerItemColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiTaxRatePerItemColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiTaxableRateWithTaxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiSGSTPerColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiSGSTAmtColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiCGSTPerColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiCGSTAmtColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiIGSTPerColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiIGSTAmtColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiCessPerColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiCessAmtColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiGrandTotalColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiDiscountTotalColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiTaxableTotalColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiTaxTotalColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiNetTotalColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiLineDescriptionColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiImportingStatusColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiCostRateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiProfitPerqtyColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiProfitTotalColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiProfitPerColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiFreeQtyColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiFreeAmtColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiNonTaxableAmtColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLTraItmRptDataGridViewiStockInHandColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StkRptWidthRpDataGridViewsrwrIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StkRptWidthRpDataGridViewItemNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StkRptWidthRpDataGridViewItemCodeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StkRptWidthRpDataGridViewItemBarcodeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StkRptWidthRpDataGridViewQtyColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StkRptWidthRpDataGridViewUnitColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StkRptWidthRpDataGridViewCostRateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StkRptWidthRpDataGridViewSaleRateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StkRptWidthRpDataGridViewWhRateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StkRptWidthRpDataGridViewPricelist1Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StkRptWidthRpDataGridViewPricelist2Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StkRptWidthRpDataGridViewPricelist3Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StkRptWidthRpDataGridViewPricelist4Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StkRptWidthRpDataGridViewPricelist5Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StkRptWidthRpDataGridViewCategoryColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StkRptWidthRpDataGridViewManufacturerColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StkRptWidthRpDataGridViewRackColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StkRptWidthRpDataGridViewSectionColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StkRptWidthRpDataGridViewStockValueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StkRptWidthRpDataGridViewReOrderLevelColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StkRptWidthRpDataGridViewTaxClassColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StkRptWidthRpDataGridViewModeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InquiryStatusTblDataGridViewinqIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InquiryStatusTblDataGridViewinqTittleColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InquiryStatusTblDataGridViewinqCountColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BatchAutoGenDataGridViewBatchAutoIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BatchAutoGenDataGridViewAutoBatENorDisColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BatchAutoGenDataGridViewAutoBatchPrefixColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BatchAutoGenDataGridViewAutoBatchStatNoColumn As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
