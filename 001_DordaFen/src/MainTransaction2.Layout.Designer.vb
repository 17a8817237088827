' Layout of the voucher screen: creates every control the other pieces of this class declare.
' Columns of the data grids follow the order in which the code indexes them (Cells(n)) and are
' bound by DataPropertyName to the DataSet tables; fields for columns no other piece declares
' are declared at the end.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MainTransaction2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.DataGridViewTextBoxColumn290 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn291 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn292 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn293 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn294 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn295 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn296 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn297 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn298 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn299 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn300 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn301 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn302 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn303 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSProjectRef = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSArea = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSTAXCatShortNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSPartyState = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSPartyStateCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSGSTTransactonType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSGSTBusinessType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSConvCurrencyNM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSConvCurrencyRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSConvPriceTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSConvDiscTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSConvNetPriceTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSConvTaxTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSConvNetTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSConvInwords = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSRef1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSRef2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSRef3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSRef4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSRef5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSRef6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSRef7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSRef8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSRef9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSRef10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSNonTaxableValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSPartyMob = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSPartyAddress = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSOrderType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSOrderRef = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSProfitPer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSShift = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSFreeQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSFreeAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSOrderID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSTaxCalculationMode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSCustomsDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSCustomsDocNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSCustomsCurrency = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSCustomsBillAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSCustomsCIFValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSCustomsDuty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSCustomsTaxable = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSCustomsVAT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSCustomsOtherCharges = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSCustomsDefinite = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSCustomsMOP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSTotalLastCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSTotalAverageCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSTotalLandingCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IsOpenVoucher = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OpenVoucherPCName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ReferMain = New System.Windows.Forms.TextBox()
        Me.MSModeOfPaymentComboBox = New System.Windows.Forms.ComboBox()
        Me.TaxModeCmb = New System.Windows.Forms.ComboBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.AvailableQtyTxt = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TaxNoTXT = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.PricelistCombo = New System.Windows.Forms.ComboBox()
        Me.TimePicMain = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.VcNoTxt = New System.Windows.Forms.TextBox()
        Me.MoveBackBtn = New System.Windows.Forms.Button()
        Me.MoveForwordBtn = New System.Windows.Forms.Button()
        Me.Alter = New System.Windows.Forms.CheckBox()
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.VoucherSettingTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VoucherSettingTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.VoucherSettingTBLBindingNavigator = New System.Windows.Forms.BindingNavigator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.VoucherSettingTBLBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.VoucherSettingTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.VcNote = New System.Windows.Forms.Label()
        Me.TittleHead = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.QtyDisplay = New System.Windows.Forms.Button()
        Me.AddBtn = New System.Windows.Forms.Button()
        Me.ItemSearchModeComboBox = New System.Windows.Forms.ComboBox()
        Me.SearchText2 = New System.Windows.Forms.TextBox()
        Me.ItemHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ItemHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter()
        Me.TransactionsTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TransactionsTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter()
        Me.CellNoTxt = New System.Windows.Forms.Label()
        Me.ExtraAcAmt = New System.Windows.Forms.Label()
        Me.DiscountAmtCon = New System.Windows.Forms.TextBox()
        Me.MenuBtn = New System.Windows.Forms.Button()
        Me.LastVcNoBLabel1 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.DestLocationCombo = New System.Windows.Forms.ComboBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.StkLocCombo = New System.Windows.Forms.ComboBox()
        Me.BranchHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BranchHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter()
        Me.StockLocationHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StockLocationHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.StockLocationHeadTableAdapter()
        Me.StockLocationHeadBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.UnitConvertionHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UnitConvertionHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.UnitConvertionHeadTableAdapter()
        Me.UnitConvertionHeadDataGridView = New System.Windows.Forms.DataGridView()
        Me.ConvtedUnitTextBox = New System.Windows.Forms.TextBox()
        Me.GrpMOP = New System.Windows.Forms.GroupBox()
        Me.MOPClosBtn = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.MixedBtn = New System.Windows.Forms.Button()
        Me.CreditBtn = New System.Windows.Forms.Button()
        Me.BankBtn = New System.Windows.Forms.Button()
        Me.MOPCashBtn = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.MOPBalAmtTxt = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.MOPPaidAmtTxt = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.CashSaveBtn = New System.Windows.Forms.Button()
        Me.MOPBillAmtTxt = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.MOPCashAccCombo = New System.Windows.Forms.ComboBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.PostDatedPicker = New System.Windows.Forms.DateTimePicker()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.BankAmt = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.BankCmb = New System.Windows.Forms.ComboBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.MOPPartyBillAmt = New System.Windows.Forms.TextBox()
        Me.PartyTXTMOP = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.MixPartyAmt = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.MixBankAmt = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.MixBankCmb = New System.Windows.Forms.ComboBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.MixCashAmt = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.MixCashCmb = New System.Windows.Forms.ComboBox()
        Me.PartyMOPMix = New System.Windows.Forms.TextBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.LedgerHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.InWords = New System.Windows.Forms.TextBox()
        Me.InWordsMinor = New System.Windows.Forms.TextBox()
        Me.InWordsMajorTxt = New System.Windows.Forms.TextBox()
        Me.MinorTxt = New System.Windows.Forms.TextBox()
        Me.finddot = New System.Windows.Forms.TextBox()
        Me.RightTextBox = New System.Windows.Forms.TextBox()
        Me.LenTextBox = New System.Windows.Forms.TextBox()
        Me.InwordsGenerateBtn = New System.Windows.Forms.Button()
        Me.MajorTxt = New System.Windows.Forms.TextBox()
        Me.LoadLetterTxt = New System.Windows.Forms.TextBox()
        Me.FullAmtTxt = New System.Windows.Forms.TextBox()
        Me.inwordsseperatetimer = New System.Windows.Forms.Timer(Me.components)
        Me.LastINVNoLabel1 = New System.Windows.Forms.Label()
        Me.RoundMinBtn = New System.Windows.Forms.Button()
        Me.RoundPlsBtn = New System.Windows.Forms.Button()
        Me.LedgerHeadTblBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SaveBankBTN = New System.Windows.Forms.Button()
        Me.CreditSaveBtn = New System.Windows.Forms.Button()
        Me.MixedSaveBtn = New System.Windows.Forms.Button()
        Me.DiscPers = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.NoneBtn = New System.Windows.Forms.Button()
        Me.NoneSaveBtn = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ViewStkBtn = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.TransactionsTBLBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.LoadBtn = New System.Windows.Forms.Button()
        Me.TransactionSingleTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TransactionSingleTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter()
        Me.TransactionSingleTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.UsrPrmissBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UsrPrmissTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.UsrPrmissTableAdapter()
        Me.UsrPrmissDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn305 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn323 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn306 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn307 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn308 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn309 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn310 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn311 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn312 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn313 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn314 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn315 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn316 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn317 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn318 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn319 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn320 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn321 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn322 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn324 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShortKeyTxt = New System.Windows.Forms.TextBox()
        Me.ItemUnitConvTextBox = New System.Windows.Forms.TextBox()
        Me.TempVcno = New System.Windows.Forms.TextBox()
        Me.ClickBtnTimer = New System.Windows.Forms.Timer(Me.components)
        Me.BVSettleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BVSettleTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BVSettleTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.HoldBtn = New System.Windows.Forms.Button()
        Me.LoadClickTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.StopBitsCmbo = New System.Windows.Forms.ComboBox()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.PartyCombo = New System.Windows.Forms.ComboBox()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.DataBitsCombo = New System.Windows.Forms.ComboBox()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.BndrateCombo = New System.Windows.Forms.ComboBox()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.PortCombo = New System.Windows.Forms.ComboBox()
        Me.BatchesTab = New System.Windows.Forms.TabPage()
        Me.SettledVcTab = New System.Windows.Forms.TabPage()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.BatchHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BatchHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BatchHeadTableAdapter()
        Me.ItemGroupTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ItemGroupTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ItemGroupTblTableAdapter()
        Me.ItemModeTextBox = New System.Windows.Forms.TextBox()
        Me.PrintModeTextBox1 = New System.Windows.Forms.TextBox()
        Me.DefaultStkLocationTextBox = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.AreaTxt = New System.Windows.Forms.TextBox()
        Me.ItemCodeTextBox = New System.Windows.Forms.TextBox()
        Me.ItemUnitTextBox = New System.Windows.Forms.TextBox()
        Me.ItemCostRateTextBox2 = New System.Windows.Forms.TextBox()
        Me.ItemSaleRateTextBox = New System.Windows.Forms.TextBox()
        Me.CostMinDiscTxt = New System.Windows.Forms.TextBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.MinMaxPriceVouchersTextBox = New System.Windows.Forms.TextBox()
        Me.ItemMinRateTextBox = New System.Windows.Forms.TextBox()
        Me.ItemMaxRateTextBox = New System.Windows.Forms.TextBox()
        Me.ItemMinMaxStatusTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.ConvBarcodeTextBox = New System.Windows.Forms.TextBox()
        Me.ConvItemCodeTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.ItemCodeTextBox1 = New System.Windows.Forms.TextBox()
        Me.ItemUnitTextBox1 = New System.Windows.Forms.TextBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.EnableSaveCheck = New System.Windows.Forms.CheckBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.ImportSttus = New System.Windows.Forms.TextBox()
        Me.SMSActionTextBox = New System.Windows.Forms.TextBox()
        Me.SMSTextTextBox = New System.Windows.Forms.TextBox()
        Me.SMSSendingModeTextBox = New System.Windows.Forms.TextBox()
        Me.PartyMOB = New System.Windows.Forms.TextBox()
        Me.VCNoHeadTextBox = New System.Windows.Forms.TextBox()
        Me.PrefixTextBox = New System.Windows.Forms.TextBox()
        Me.SuffixTextBox = New System.Windows.Forms.TextBox()
        Me.SMS = New System.Windows.Forms.GroupBox()
        Me.ItemImagePictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TaxCategoryHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TaxCategoryHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TaxCategoryHeadTableAdapter()
        Me.CurrConvCheck = New System.Windows.Forms.CheckBox()
        Me.CurrencyHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CurrencyHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.CurrencyHeadTableAdapter()
        Me.CurrAmountTextBox = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.RateBYYY = New System.Windows.Forms.Label()
        Me.CurrCMB = New System.Windows.Forms.ComboBox()
        Me.ExtraAccPnl = New System.Windows.Forms.Panel()
        Me.DataGridViewTextBoxColumn376 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExtraAccBBTTN = New System.Windows.Forms.Button()
        Me.LedgerVoucherTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerVoucherTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerVoucherTBLTableAdapter()
        Me.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedSinVoucherNameToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedSinVoucherNameToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedSinBranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedSinBranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedSinVoucherNoToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedSinVoucherNoToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.LedgerVoucherTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.CreateCurrency = New System.Windows.Forms.LinkLabel()
        Me.HeavyItemListTxt = New System.Windows.Forms.TextBox()
        Me.FillByItemCodeToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ItemCodeToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ItemCodeToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByItemCodeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByItemBarcodeToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ItemBarcodeToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ItemBarcodeToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByItemBarcodeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.VCActivity = New System.Windows.Forms.Button()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.updatePriceTXT = New System.Windows.Forms.TextBox()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.ImportedFetchTXT = New System.Windows.Forms.TextBox()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.PartyStateCodeTXT = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.PartyStateTXT = New System.Windows.Forms.TextBox()
        Me.GSTTType = New System.Windows.Forms.Label()
        Me.GSTBusType = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.CGSTTotal = New System.Windows.Forms.Label()
        Me.SGSTTotal = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.IGSTTotal = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.CessTotal = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.OutstandingLBL = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.CreditLimitLBL = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.LimitPermissonLBL = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.LedgerMainTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerMainTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter()
        Me.LedgerMainTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn394 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn395 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn396 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn397 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn398 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn399 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn400 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn401 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn402 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn403 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn404 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn405 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn406 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn407 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn408 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn409 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn410 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn411 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn412 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn413 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn414 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn415 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn416 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn417 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn418 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn419 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn420 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn421 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn422 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.DateLimitPicker = New System.Windows.Forms.DateTimePicker()
        Me.CreditDaysIFExceed = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.CreditDaysTxt = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.PartyType = New System.Windows.Forms.Label()
        Me.TodayPiicker = New System.Windows.Forms.DateTimePicker()
        Me.DaysDifr = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.ItemHeadTblDataGridView = New System.Windows.Forms.DataGridView()
        Me.LedStatementLockDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.LedStatementLockStatusTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.LedStatementLockDateDateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.LedStatementLockStatusTextBox1 = New System.Windows.Forms.TextBox()
        Me.touchbtn = New System.Windows.Forms.Button()
        Me.touchentertmr = New System.Windows.Forms.Timer(Me.components)
        Me.bvvcnm = New System.Windows.Forms.TextBox()
        Me.PartyBal = New System.Windows.Forms.Button()
        Me.ProjectRefLbl = New System.Windows.Forms.TextBox()
        Me.projectNameChkTxt = New System.Windows.Forms.TextBox()
        Me.TaxSummaryTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TaxSummaryTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TaxSummaryTBLTableAdapter()
        Me.TaxSummaryTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.TaxSummaryBtn = New System.Windows.Forms.Button()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.SMSTemplateIDTextBox = New System.Windows.Forms.TextBox()
        Me.DataGridViewTextBoxColumn423 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn424 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn425 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn426 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn427 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn428 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn429 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn430 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn431 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn432 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn433 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn434 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn435 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn436 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn437 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn438 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn439 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn440 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn441 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn442 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn443 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn444 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn445 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn446 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn447 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn448 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TSTransactionType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TSBusinessType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TSDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TSTaxRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TSQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TSUnit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.InWords2 = New System.Windows.Forms.TextBox()
        Me.InWordsMinor2 = New System.Windows.Forms.TextBox()
        Me.InWordsMajorTxt2 = New System.Windows.Forms.TextBox()
        Me.MinorTxt2 = New System.Windows.Forms.TextBox()
        Me.finddot2 = New System.Windows.Forms.TextBox()
        Me.RightTextBox2 = New System.Windows.Forms.TextBox()
        Me.LenTextBox2 = New System.Windows.Forms.TextBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.MajorTxt2 = New System.Windows.Forms.TextBox()
        Me.LoadLetterTxt2 = New System.Windows.Forms.TextBox()
        Me.FullAmtTxt2 = New System.Windows.Forms.TextBox()
        Me.inwordsseperatetimer2 = New System.Windows.Forms.Timer(Me.components)
        Me.CurrInwMinorTextBox = New System.Windows.Forms.TextBox()
        Me.CurrInwMajorTextBox = New System.Windows.Forms.TextBox()
        Me.OtherCurrencyNetAmt = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.CurrDecimalPlaceTextBox = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CreateNewItemCtrlIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VoucherOptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshF5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportFromOtherTransactionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RePrintVoucherF11ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteVoucherCtrlDelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveSelectedLineAltDelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AttachDocumentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowProfitF1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BillWiseSettlementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.MessageLBL = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.NarrationBtn = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.ItemHeadSettingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ItemHeadSettingsTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadSettingsTableAdapter()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.MRPRatePercentageTextBox = New System.Windows.Forms.TextBox()
        Me.WholeSaleRatePercentageTextBox = New System.Windows.Forms.TextBox()
        Me.SalesRatePercentageTextBox = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.QrTxt = New System.Windows.Forms.TextBox()
        Me.QrPic = New System.Windows.Forms.PictureBox()
        Me.QrBtn = New System.Windows.Forms.Button()
        Me.VoucherQRcodePictureBox = New System.Windows.Forms.PictureBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.NextDueCmb = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.ShortKKeyBtn = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.selecteditem = New System.Windows.Forms.Label()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.ParOtstLbl = New System.Windows.Forms.Label()
        Me.TempRoundTxt = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.DataGridViewTextBoxColumn371 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn372 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn373 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn374 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn375 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn377 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn378 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemLastCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemAverageCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemLandingCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MTransactionBranch = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedSinSno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn379 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn380 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn381 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn382 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn383 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn384 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn385 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn386 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedSingGroupLed2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedSingUnderLed2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedSingChqNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedSinExtraAccCalc = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.untickvalue = New System.Windows.Forms.Label()
        Me.tickvalue = New System.Windows.Forms.Label()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.rawcostbtn = New System.Windows.Forms.Button()
        Me.rawmaterialcosttxt = New System.Windows.Forms.TextBox()
        Me.Panel46 = New System.Windows.Forms.Panel()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.DueDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.FreeLimitBTN = New System.Windows.Forms.Button()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.RefTxt3 = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.RefTxt2 = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.RefTxt1 = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.RefTxt10 = New System.Windows.Forms.TextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.RefTxt9 = New System.Windows.Forms.TextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.RefTxt8 = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.RefTxt7 = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.RefTxt6 = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.RefTxt5 = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.RefTxt4 = New System.Windows.Forms.TextBox()
        Me.CusRefBtn = New System.Windows.Forms.Button()
        Me.convinfolbl = New System.Windows.Forms.Label()
        Me.BranchStockBtn = New System.Windows.Forms.Button()
        Me.LocationStockBtn = New System.Windows.Forms.Button()
        Me.BarcodeImageTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarcodeImageTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BarcodeImageTblTableAdapter()
        Me.BarcodePICPictureBox = New System.Windows.Forms.PictureBox()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.roundAmttxt = New System.Windows.Forms.TextBox()
        Me.roundSymboltxt = New System.Windows.Forms.TextBox()
        Me.importroundtimer = New System.Windows.Forms.Timer(Me.components)
        Me.btndelline = New System.Windows.Forms.Button()
        Me.btnproductlist = New System.Windows.Forms.Button()
        Me.shifttopos = New System.Windows.Forms.Button()
        Me.ReportBttn = New System.Windows.Forms.Button()
        Me.stockrptbtn = New System.Windows.Forms.Button()
        Me.StockEnq = New System.Windows.Forms.Button()
        Me.RepritBttn = New System.Windows.Forms.Button()
        Me.CreateItemBtn = New System.Windows.Forms.Button()
        Me.PartyAddressTxt = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.FocusTimer = New System.Windows.Forms.Timer(Me.components)
        Me.btncustomer = New System.Windows.Forms.Button()
        Me.WalkinPOSBtn = New System.Windows.Forms.Button()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.OpenDrawer = New System.Windows.Forms.Button()
        Me.DiscountBTN = New System.Windows.Forms.Button()
        Me.FillByItemContinuationToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ItemContinuationToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ItemContinuationToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByItemContinuationToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByItcodeContinueToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ItemCodeToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ItemCodeToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ItemContinuationToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ItemContinuationToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByItcodeContinueToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByBarcodeContinueToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ItemBarcodeToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ItemBarcodeToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ItemContinuationToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ItemContinuationToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByBarcodeContinueToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.NetAmtMinExtraAc = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.daysummrybtn = New System.Windows.Forms.Button()
        Me.VoucherChaingeTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ContextMenuStrip3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RefreshItemsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshLedgersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadClickTmr = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Label91 = New System.Windows.Forms.Label()
        Me.ShiftTXT = New System.Windows.Forms.TextBox()
        Me.OrdersBtn = New System.Windows.Forms.Button()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.txtTimeStamp = New System.Windows.Forms.TextBox()
        Me.dtpNow = New System.Windows.Forms.DateTimePicker()
        Me.CategoryHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CategoryHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.CategoryHeadTableAdapter()
        Me.CategoryHeadDataGridView = New System.Windows.Forms.DataGridView()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.colorbtn2 = New System.Windows.Forms.Button()
        Me.ColorBtn = New System.Windows.Forms.Button()
        Me.TotalQtyLBL = New System.Windows.Forms.Label()
        Me.Panel47 = New System.Windows.Forms.Panel()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Referance2txt = New System.Windows.Forms.TextBox()
        Me.GroupBox29 = New System.Windows.Forms.GroupBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.TotQtyTxt = New System.Windows.Forms.TextBox()
        Me.BillTotalCalc = New System.Windows.Forms.Button()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.TotProfitTxt = New System.Windows.Forms.TextBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.TotCostTxt = New System.Windows.Forms.TextBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.ConvPriceTotTxt = New System.Windows.Forms.TextBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.ConvDiscTotalTxt = New System.Windows.Forms.TextBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.ConvNetTot = New System.Windows.Forms.TextBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.ConvTaxTottxt = New System.Windows.Forms.TextBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.ConvNetTotTxt = New System.Windows.Forms.TextBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.FreeQtyTotTxt = New System.Windows.Forms.TextBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.FreeAmtTxt = New System.Windows.Forms.TextBox()
        Me.DesignModeChk = New System.Windows.Forms.CheckBox()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.LineCombo = New System.Windows.Forms.ComboBox()
        Me.CalculateValTimer = New System.Windows.Forms.Timer(Me.components)
        Me.addonstimer = New System.Windows.Forms.Timer(Me.components)
        Me.RndSymbol = New System.Windows.Forms.Label()
        Me.DiscountPerTX = New System.Windows.Forms.TextBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.PrintTypeTxt = New System.Windows.Forms.TextBox()
        Me.RadioWithoutPrint = New System.Windows.Forms.RadioButton()
        Me.RadioDirectPrint = New System.Windows.Forms.RadioButton()
        Me.RadioShowPrew = New System.Windows.Forms.RadioButton()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TransactionsBtn = New System.Windows.Forms.Button()
        Me.ContextMenuStrip4 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SalesOrderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CashMemoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ServiceRegisterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.POSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesReturnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.LocalPurchaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseReturnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.QuotationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseOrderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReceiptNoteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeliveryNoteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProformaInvoiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProductionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JobCardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockTransferToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LocationTransferToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpeningStockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockAdjustmentINToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockAdjustmentOUTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PhysicalStockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KOTChk = New System.Windows.Forms.CheckBox()
        Me.PartyContextStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SelectPartyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateNewPartyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WalkinCustomersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PartyMenu = New System.Windows.Forms.Button()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.SelectCustomerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectSupplierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FillByLedAccountSpecificToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedAccountSpecificToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedAccountSpecificToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByLedAccountSpecificToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.CalxVL = New System.Windows.Forms.Button()
        Me.convqtybatch = New System.Windows.Forms.TextBox()
        Me.EmployeeBtn = New System.Windows.Forms.Button()
        Me.NewParty = New System.Windows.Forms.Button()
        Me.HoldMOPBtn = New System.Windows.Forms.Button()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.SearchVoucherBtn = New System.Windows.Forms.Button()
        Me.ExcelImportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.BatchScanTemp = New System.Windows.Forms.TextBox()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.NarrationTxt = New System.Windows.Forms.TextBox()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.MainGrdPnl = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.TouchPanel1 = New System.Windows.Forms.Panel()
        Me.ScanBtnBr = New System.Windows.Forms.Button()
        Me.TypeSearchBTN = New System.Windows.Forms.Button()
        Me.SearchPnl2 = New System.Windows.Forms.Panel()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.TransactionsTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.QtyPleisBtn = New System.Windows.Forms.Button()
        Me.NotesBtn = New System.Windows.Forms.Button()
        Me.EmployeePOSBtn = New System.Windows.Forms.Button()
        Me.MenuPnl = New System.Windows.Forms.Panel()
        Me.MenuMainBtn = New System.Windows.Forms.Button()
        Me.EmployeePOSBtn2 = New System.Windows.Forms.Button()
        Me.CustomerPOSBtn = New System.Windows.Forms.Button()
        Me.CategoryPOSBtn = New System.Windows.Forms.Button()
        Me.ProductPOSBtn = New System.Windows.Forms.Button()
        Me.PriceBtn = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.AppSettings = New System.Windows.Forms.Button()
        Me.UserAccBtm = New System.Windows.Forms.Button()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.MinimizeBtn = New System.Windows.Forms.Button()
        Me.VatRptBtn = New System.Windows.Forms.Button()
        Me.KBD_Btn = New System.Windows.Forms.Button()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.kotimagebtn = New System.Windows.Forms.Button()
        Me.SalesimageBtn = New System.Windows.Forms.Button()
        Me.POSOrderBTN = New System.Windows.Forms.Button()
        Me.POSEmployeeBtn = New System.Windows.Forms.Button()
        Me.RestOrderBtn = New System.Windows.Forms.Button()
        Me.RestEmployeeBtn = New System.Windows.Forms.Button()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AccountSummaryBtn = New System.Windows.Forms.Button()
        Me.SOABtn = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ReceiptBtn = New System.Windows.Forms.Button()
        Me.StockRequestBtn = New System.Windows.Forms.Button()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.PreviousDealsTransantionsHistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnableDisableColumnsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockOrderRequestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshItmBtn = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CreditLedgerCCmb = New System.Windows.Forms.TextBox()
        Me.ForignBillAmtTXT = New System.Windows.Forms.TextBox()
        Me.ForignCurrencyTXT = New System.Windows.Forms.TextBox()
        Me.OtherChargesTXT = New System.Windows.Forms.TextBox()
        Me.DefiniteTXT = New System.Windows.Forms.TextBox()
        Me.VATCTXT = New System.Windows.Forms.TextBox()
        Me.TaxableCTXT = New System.Windows.Forms.TextBox()
        Me.DutyCTXT = New System.Windows.Forms.TextBox()
        Me.CIFValueTXT = New System.Windows.Forms.TextBox()
        Me.DATECPicker = New System.Windows.Forms.DateTimePicker()
        Me.DocumentNoTXT = New System.Windows.Forms.TextBox()
        Me.WeighingScalePriceUpdaterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BatchSelBtn = New System.Windows.Forms.Button()
        Me.QtyNegBtn = New System.Windows.Forms.Button()
        Me.WeightBtn = New System.Windows.Forms.Button()
        Me.NumberPadPanel = New System.Windows.Forms.Panel()
        Me.LabelPrintingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BarcodePrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BarcodeBulkPrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BatchCodePrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BatchCodeBulkPrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BatchLabelPrintTimer = New System.Windows.Forms.Timer(Me.components)
        Me.LabelPrintTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ZrptBtn = New System.Windows.Forms.Button()
        Me.HoldTempTxt = New System.Windows.Forms.TextBox()
        Me.DataGridViewTextBoxColumn357 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn358 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn359 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn360 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn361 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn362 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn363 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn364 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn365 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn366 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn463 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn464 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn465 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn466 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchLastCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchLandingCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FillByConvBarcodeToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ConvBarcodeToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ConvBarcodeToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByConvBarcodeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByConvItemCodeToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ConvItemCodeToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ConvItemCodeToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByConvItemCodeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByItemContinuationToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ItemContinuationToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.ItemContinuationToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByItemContinuationToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.RadioQuickPrint = New System.Windows.Forms.RadioButton()
        Me.KOT2Btn = New System.Windows.Forms.Button()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.orderrefertxt = New System.Windows.Forms.TextBox()
        Me.OrderIDTxt = New System.Windows.Forms.TextBox()
        Me.ordertypttxt = New System.Windows.Forms.TextBox()
        Me.EmployeeTxt = New System.Windows.Forms.TextBox()
        Me.PartyMain = New System.Windows.Forms.TextBox()
        Me.UserLbL = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.RoundTxtBox = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.NonTaxableTxt = New System.Windows.Forms.Label()
        Me.UnHoldBtn = New System.Windows.Forms.Button()
        Me.PurBillDiscountTextBox = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.BillAmountNet = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.TotalTaxTxt = New System.Windows.Forms.Label()
        Me.TaxableTotalTXT = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TotalBillAmt = New System.Windows.Forms.Label()
        Me.SaveButn = New System.Windows.Forms.Button()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.DatePicMain = New System.Windows.Forms.DateTimePicker()
        Me.DestBranchCmb = New System.Windows.Forms.ComboBox()
        Me.LogoutBtn = New System.Windows.Forms.Button()
        Me.OrderChk = New System.Windows.Forms.CheckBox()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn456 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn457 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn458 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn459 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn460 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn461 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn462 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn467 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn468 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn469 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn470 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn471 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn472 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn477 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn478 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn479 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn480 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn481 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn482 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn483 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn484 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn486 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn488 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn304 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn325 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn326 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn327 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MLastCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MLastCostTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MAverageCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MAverageCostTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MlandingCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MlandingCostTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn334 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewImageColumn2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn335 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn336 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn337 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TempKOTNameLBL = New System.Windows.Forms.Label()
        Me.DataGridViewTextBoxColumn485 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CategorySort = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn169 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn170 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn179 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn178 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn171 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn174 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn175 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn176 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn177 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn172 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn173 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ConvLastCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ConvAverageCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ConvLandingCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn83 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn84 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn85 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn86 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn87 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn88 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn89 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn90 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn91 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn92 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MImage = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn500 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn501 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn502 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn503 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn504 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn505 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn506 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn507 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn508 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn509 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn510 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn511 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn512 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn513 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn514 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn515 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn516 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn517 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn518 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn519 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn520 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn521 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn522 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn523 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn524 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn525 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn526 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn527 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn528 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn529 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn530 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn531 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn532 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn533 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn534 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn535 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn536 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn537 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn538 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn539 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn540 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn541 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn542 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn543 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn544 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn545 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn546 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn547 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn548 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn549 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn550 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn551 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn552 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn553 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn554 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn555 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn556 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn557 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn558 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn559 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn560 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn561 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn562 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn563 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn564 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn565 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn566 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn567 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn568 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn569 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn570 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn571 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn572 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn573 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn574 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn575 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn576 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn577 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn578 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn579 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn580 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn581 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn582 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn583 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn584 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn585 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn586 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn587 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn588 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn589 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn590 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn591 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn592 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn593 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn594 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn595 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn596 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn597 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn598 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn599 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn600 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn601 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn602 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn603 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn604 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn605 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn606 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn607 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn608 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn609 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewImageColumn500 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn610 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn611 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn612 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn613 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn614 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn615 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn616 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn617 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn618 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn619 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn620 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn621 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn622 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn623 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn624 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn625 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn626 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn627 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn628 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn629 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn630 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn631 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn632 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn633 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn634 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn635 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn636 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn637 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn638 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn639 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn640 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn641 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn642 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn643 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn644 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn645 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn646 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn647 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn648 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn649 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn650 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn651 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn652 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn653 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn654 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn655 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewImageColumn501 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn656 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn657 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn658 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn659 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn660 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn661 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn662 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn663 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn664 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn665 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn666 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn667 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn668 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn669 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn670 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn671 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn672 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn673 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn674 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn675 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn676 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn677 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn678 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn679 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn680 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn681 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn682 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn683 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn684 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn685 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn686 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn687 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn688 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn689 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn690 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn691 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn692 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn693 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn694 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn695 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn696 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn697 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn698 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn699 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn700 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn701 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn702 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn703 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn704 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn705 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn706 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn707 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn708 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn709 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn710 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn711 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn712 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn713 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn714 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn715 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn716 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn717 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn718 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn719 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn720 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn721 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn722 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn723 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn724 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn725 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn726 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn727 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn728 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn729 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn730 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn731 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn732 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn733 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn734 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn735 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn736 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn737 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn738 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn739 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn740 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn741 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn742 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn743 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn744 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn745 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn746 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn747 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn748 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn749 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn750 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn751 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn752 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn753 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn754 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn755 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn756 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewImageColumn502 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn757 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewImageColumn503 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn758 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewImageColumn504 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn759 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewImageColumn505 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn760 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewImageColumn506 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn761 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewImageColumn507 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn762 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn763 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn764 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn765 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn766 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn767 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn768 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn769 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn770 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn771 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn772 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn773 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn774 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn775 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn776 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn777 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn778 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn779 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn780 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn781 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn782 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn783 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn784 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn785 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn786 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn787 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn788 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn789 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn790 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn791 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn792 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn793 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn794 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn795 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn796 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn797 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn798 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn799 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn800 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn801 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn802 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn803 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn804 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn805 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn806 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn807 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn808 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn809 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn810 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn811 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn812 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn813 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn814 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn815 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn816 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn817 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn818 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn819 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn820 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn821 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn822 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn823 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn824 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn825 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn826 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn827 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn828 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn829 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn830 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn831 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn832 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn833 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn834 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn835 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn836 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn837 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn838 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn839 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn840 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn841 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn842 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn843 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn844 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn845 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn846 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn847 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn848 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn849 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn850 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn851 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn852 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn853 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn854 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn855 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn856 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn857 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn858 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn859 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherSettingTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherSettingTBLBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherSettingTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionsTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockLocationHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockLocationHeadBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitConvertionHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitConvertionHeadDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionsTBLBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionSingleTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionSingleTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsrPrmissBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsrPrmissDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BVSettleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatchHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemGroupTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxCategoryHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrencyHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerVoucherTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerVoucherTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMainTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMainTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemHeadTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxSummaryTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxSummaryTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemHeadSettingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarcodeImageTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoryHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoryHeadDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionsTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.GrpMOP.SuspendLayout()
        Me.BatchesTab.SuspendLayout()
        Me.SettledVcTab.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.MainGrdPnl.SuspendLayout()
        Me.TouchPanel1.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.VoucherSettingTBLBindingNavigator.SuspendLayout()
        Me.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip.SuspendLayout()
        Me.FillByItemCodeToolStrip.SuspendLayout()
        Me.FillByItemBarcodeToolStrip.SuspendLayout()
        Me.FillByItemContinuationToolStrip.SuspendLayout()
        Me.FillByItcodeContinueToolStrip.SuspendLayout()
        Me.FillByBarcodeContinueToolStrip.SuspendLayout()
        Me.FillByLedAccountSpecificToolStrip.SuspendLayout()
        Me.FillByConvBarcodeToolStrip.SuspendLayout()
        Me.FillByConvItemCodeToolStrip.SuspendLayout()
        Me.FillByItemContinuationToolStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.ContextMenuStrip3.SuspendLayout()
        Me.ContextMenuStrip4.SuspendLayout()
        Me.PartyContextStrip.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.SuspendLayout()
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        '
        'VoucherSettingTBLBindingSource
        '
        Me.VoucherSettingTBLBindingSource.DataMember = "VoucherSettingTBL"
        Me.VoucherSettingTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'ItemHeadTblBindingSource
        '
        Me.ItemHeadTblBindingSource.DataMember = "ItemHeadTbl"
        Me.ItemHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'TransactionsTBLBindingSource
        '
        Me.TransactionsTBLBindingSource.DataMember = "TransactionsTBL"
        Me.TransactionsTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'BranchHeadTblBindingSource
        '
        Me.BranchHeadTblBindingSource.DataMember = "BranchHeadTbl"
        Me.BranchHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'StockLocationHeadBindingSource
        '
        Me.StockLocationHeadBindingSource.DataMember = "StockLocationHead"
        Me.StockLocationHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'StockLocationHeadBindingSource1
        '
        Me.StockLocationHeadBindingSource1.DataMember = "StockLocationHead"
        Me.StockLocationHeadBindingSource1.DataSource = Me.DordaFenDBDataSet
        '
        'UnitConvertionHeadBindingSource
        '
        Me.UnitConvertionHeadBindingSource.DataMember = "UnitConvertionHead"
        Me.UnitConvertionHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'LedgerHeadTblBindingSource
        '
        Me.LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'LedgerHeadTblBindingSource1
        '
        Me.LedgerHeadTblBindingSource1.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource1.DataSource = Me.DordaFenDBDataSet
        '
        'TransactionsTBLBindingSource1
        '
        Me.TransactionsTBLBindingSource1.DataMember = "TransactionsTBL"
        Me.TransactionsTBLBindingSource1.DataSource = Me.DordaFenDBDataSet
        '
        'TransactionSingleTBLBindingSource
        '
        Me.TransactionSingleTBLBindingSource.DataMember = "TransactionSingleTBL"
        Me.TransactionSingleTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'UsrPrmissBindingSource
        '
        Me.UsrPrmissBindingSource.DataMember = "UsrPrmiss"
        Me.UsrPrmissBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'BVSettleBindingSource
        '
        Me.BVSettleBindingSource.DataMember = "BVSettle"
        Me.BVSettleBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'BatchHeadBindingSource
        '
        Me.BatchHeadBindingSource.DataMember = "BatchHead"
        Me.BatchHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'ItemGroupTblBindingSource
        '
        Me.ItemGroupTblBindingSource.DataMember = "ItemGroupTbl"
        Me.ItemGroupTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'TaxCategoryHeadBindingSource
        '
        Me.TaxCategoryHeadBindingSource.DataMember = "TaxCategoryHead"
        Me.TaxCategoryHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'CurrencyHeadBindingSource
        '
        Me.CurrencyHeadBindingSource.DataMember = "CurrencyHead"
        Me.CurrencyHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'LedgerVoucherTBLBindingSource
        '
        Me.LedgerVoucherTBLBindingSource.DataMember = "LedgerVoucherTBL"
        Me.LedgerVoucherTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'LedgerMainTBLBindingSource
        '
        Me.LedgerMainTBLBindingSource.DataMember = "LedgerMainTBL"
        Me.LedgerMainTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'TaxSummaryTBLBindingSource
        '
        Me.TaxSummaryTBLBindingSource.DataMember = "TaxSummaryTBL"
        Me.TaxSummaryTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'ItemHeadSettingsBindingSource
        '
        Me.ItemHeadSettingsBindingSource.DataMember = "ItemHeadSettings"
        Me.ItemHeadSettingsBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'BarcodeImageTblBindingSource
        '
        Me.BarcodeImageTblBindingSource.DataMember = "BarcodeImageTbl"
        Me.BarcodeImageTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'CategoryHeadBindingSource
        '
        Me.CategoryHeadBindingSource.DataMember = "CategoryHead"
        Me.CategoryHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'Timer1
        '
        Me.Timer1.Interval = 100
        '
        'inwordsseperatetimer
        '
        Me.inwordsseperatetimer.Interval = 10
        '
        'ClickBtnTimer
        '
        Me.ClickBtnTimer.Interval = 100
        '
        'LoadClickTimer
        '
        Me.LoadClickTimer.Interval = 100
        '
        'touchentertmr
        '
        Me.touchentertmr.Interval = 100
        '
        'inwordsseperatetimer2
        '
        Me.inwordsseperatetimer2.Interval = 10
        '
        'importroundtimer
        '
        Me.importroundtimer.Interval = 100
        '
        'FocusTimer
        '
        Me.FocusTimer.Interval = 100
        '
        'VoucherChaingeTimer
        '
        Me.VoucherChaingeTimer.Interval = 100
        '
        'LoadClickTmr
        '
        Me.LoadClickTmr.Interval = 100
        '
        'Timer2
        '
        Me.Timer2.Interval = 100
        '
        'CalculateValTimer
        '
        Me.CalculateValTimer.Interval = 100
        '
        'addonstimer
        '
        Me.addonstimer.Interval = 100
        '
        'BatchLabelPrintTimer
        '
        Me.BatchLabelPrintTimer.Interval = 100
        '
        'LabelPrintTimer
        '
        Me.LabelPrintTimer.Interval = 100
        '
        'VoucherSettingTBLBindingNavigator
        '
        Me.VoucherSettingTBLBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorDeleteItem, Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.VoucherSettingTBLBindingNavigatorSaveItem})
        Me.VoucherSettingTBLBindingNavigator.Name = "VoucherSettingTBLBindingNavigator"
        Me.VoucherSettingTBLBindingNavigator.BindingSource = Me.VoucherSettingTBLBindingSource
        Me.VoucherSettingTBLBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.VoucherSettingTBLBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.VoucherSettingTBLBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.VoucherSettingTBLBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.VoucherSettingTBLBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.VoucherSettingTBLBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.VoucherSettingTBLBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.VoucherSettingTBLBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.VoucherSettingTBLBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.VoucherSettingTBLBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.VoucherSettingTBLBindingNavigator.Visible = False
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.Text = "Binding Navigator Add New Item"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Text = "Binding Navigator Count Item"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.Text = "Binding Navigator Delete Item"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.Text = "Binding Navigator Move First Item"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.Text = "Binding Navigator Move Previous Item"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.Text = "Binding Navigator Move Next Item"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.Text = "Binding Navigator Move Last Item"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        '
        'VoucherSettingTBLBindingNavigatorSaveItem
        '
        Me.VoucherSettingTBLBindingNavigatorSaveItem.Name = "VoucherSettingTBLBindingNavigatorSaveItem"
        Me.VoucherSettingTBLBindingNavigatorSaveItem.Text = "Voucher Setting TBLBinding Navigator Save Item"
        '
        'FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip
        '
        Me.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedSinVoucherNameToolStripLabel, Me.LedSinVoucherNameToolStripTextBox, Me.LedSinBranchToolStripLabel, Me.LedSinBranchToolStripTextBox, Me.LedSinVoucherNoToolStripLabel, Me.LedSinVoucherNoToolStripTextBox, Me.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStripButton})
        Me.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip.Name = "FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip"
        Me.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip.Visible = False
        '
        'LedSinVoucherNameToolStripLabel
        '
        Me.LedSinVoucherNameToolStripLabel.Name = "LedSinVoucherNameToolStripLabel"
        Me.LedSinVoucherNameToolStripLabel.Text = "Led Sin Voucher Name Tool Strip Label"
        '
        'LedSinVoucherNameToolStripTextBox
        '
        Me.LedSinVoucherNameToolStripTextBox.Name = "LedSinVoucherNameToolStripTextBox"
        '
        'LedSinBranchToolStripLabel
        '
        Me.LedSinBranchToolStripLabel.Name = "LedSinBranchToolStripLabel"
        Me.LedSinBranchToolStripLabel.Text = "Led Sin Branch Tool Strip Label"
        '
        'LedSinBranchToolStripTextBox
        '
        Me.LedSinBranchToolStripTextBox.Name = "LedSinBranchToolStripTextBox"
        '
        'LedSinVoucherNoToolStripLabel
        '
        Me.LedSinVoucherNoToolStripLabel.Name = "LedSinVoucherNoToolStripLabel"
        Me.LedSinVoucherNoToolStripLabel.Text = "Led Sin Voucher No Tool Strip Label"
        '
        'LedSinVoucherNoToolStripTextBox
        '
        Me.LedSinVoucherNoToolStripTextBox.Name = "LedSinVoucherNoToolStripTextBox"
        '
        'FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStripButton
        '
        Me.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStripButton.Name = "FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStripButton"
        Me.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStripButton.Text = "Fill By Led Sin Voucher Name Led Sin Branch Led Sin Voucher No Tool Strip"
        '
        'FillByItemCodeToolStrip
        '
        Me.FillByItemCodeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItemCodeToolStripLabel, Me.ItemCodeToolStripTextBox, Me.FillByItemCodeToolStripButton})
        Me.FillByItemCodeToolStrip.Name = "FillByItemCodeToolStrip"
        Me.FillByItemCodeToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByItemCodeToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.FillByItemCodeToolStrip.Visible = False
        '
        'ItemCodeToolStripLabel
        '
        Me.ItemCodeToolStripLabel.Name = "ItemCodeToolStripLabel"
        Me.ItemCodeToolStripLabel.Text = "Item Code Tool Strip Label"
        '
        'ItemCodeToolStripTextBox
        '
        Me.ItemCodeToolStripTextBox.Name = "ItemCodeToolStripTextBox"
        '
        'FillByItemCodeToolStripButton
        '
        Me.FillByItemCodeToolStripButton.Name = "FillByItemCodeToolStripButton"
        Me.FillByItemCodeToolStripButton.Text = "Fill By Item Code Tool Strip"
        '
        'FillByItemBarcodeToolStrip
        '
        Me.FillByItemBarcodeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItemBarcodeToolStripLabel, Me.ItemBarcodeToolStripTextBox, Me.FillByItemBarcodeToolStripButton})
        Me.FillByItemBarcodeToolStrip.Name = "FillByItemBarcodeToolStrip"
        Me.FillByItemBarcodeToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByItemBarcodeToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.FillByItemBarcodeToolStrip.Visible = False
        '
        'ItemBarcodeToolStripLabel
        '
        Me.ItemBarcodeToolStripLabel.Name = "ItemBarcodeToolStripLabel"
        Me.ItemBarcodeToolStripLabel.Text = "Item Barcode Tool Strip Label"
        '
        'ItemBarcodeToolStripTextBox
        '
        Me.ItemBarcodeToolStripTextBox.Name = "ItemBarcodeToolStripTextBox"
        '
        'FillByItemBarcodeToolStripButton
        '
        Me.FillByItemBarcodeToolStripButton.Name = "FillByItemBarcodeToolStripButton"
        Me.FillByItemBarcodeToolStripButton.Text = "Fill By Item Barcode Tool Strip"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CreateNewItemCtrlIToolStripMenuItem, Me.VoucherOptionsToolStripMenuItem, Me.RefreshF5ToolStripMenuItem, Me.ImportFromOtherTransactionsToolStripMenuItem, Me.ExcelImportToolStripMenuItem, Me.RePrintVoucherF11ToolStripMenuItem, Me.DeleteVoucherCtrlDelToolStripMenuItem, Me.RemoveSelectedLineAltDelToolStripMenuItem, Me.AttachDocumentToolStripMenuItem, Me.ShowProfitF1ToolStripMenuItem, Me.BillWiseSettlementToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        '
        'CreateNewItemCtrlIToolStripMenuItem
        '
        Me.CreateNewItemCtrlIToolStripMenuItem.Name = "CreateNewItemCtrlIToolStripMenuItem"
        Me.CreateNewItemCtrlIToolStripMenuItem.Text = "Create New Item Ctrl I"
        '
        'VoucherOptionsToolStripMenuItem
        '
        Me.VoucherOptionsToolStripMenuItem.Name = "VoucherOptionsToolStripMenuItem"
        Me.VoucherOptionsToolStripMenuItem.Text = "Voucher Options"
        '
        'RefreshF5ToolStripMenuItem
        '
        Me.RefreshF5ToolStripMenuItem.Name = "RefreshF5ToolStripMenuItem"
        Me.RefreshF5ToolStripMenuItem.Text = "Refresh F5"
        '
        'ImportFromOtherTransactionsToolStripMenuItem
        '
        Me.ImportFromOtherTransactionsToolStripMenuItem.Name = "ImportFromOtherTransactionsToolStripMenuItem"
        Me.ImportFromOtherTransactionsToolStripMenuItem.Text = "Import From Other Transactions"
        '
        'RePrintVoucherF11ToolStripMenuItem
        '
        Me.RePrintVoucherF11ToolStripMenuItem.Name = "RePrintVoucherF11ToolStripMenuItem"
        Me.RePrintVoucherF11ToolStripMenuItem.Text = "Re Print Voucher F11"
        '
        'DeleteVoucherCtrlDelToolStripMenuItem
        '
        Me.DeleteVoucherCtrlDelToolStripMenuItem.Name = "DeleteVoucherCtrlDelToolStripMenuItem"
        Me.DeleteVoucherCtrlDelToolStripMenuItem.Text = "Delete Voucher Ctrl Del"
        '
        'RemoveSelectedLineAltDelToolStripMenuItem
        '
        Me.RemoveSelectedLineAltDelToolStripMenuItem.Name = "RemoveSelectedLineAltDelToolStripMenuItem"
        Me.RemoveSelectedLineAltDelToolStripMenuItem.Text = "Remove Selected Line Alt Del"
        '
        'AttachDocumentToolStripMenuItem
        '
        Me.AttachDocumentToolStripMenuItem.Name = "AttachDocumentToolStripMenuItem"
        Me.AttachDocumentToolStripMenuItem.Text = "Attach Document"
        '
        'ShowProfitF1ToolStripMenuItem
        '
        Me.ShowProfitF1ToolStripMenuItem.Name = "ShowProfitF1ToolStripMenuItem"
        Me.ShowProfitF1ToolStripMenuItem.Text = "Show Profit F1"
        '
        'BillWiseSettlementToolStripMenuItem
        '
        Me.BillWiseSettlementToolStripMenuItem.Name = "BillWiseSettlementToolStripMenuItem"
        Me.BillWiseSettlementToolStripMenuItem.Text = "Bill Wise Settlement"
        '
        'FillByItemContinuationToolStrip
        '
        Me.FillByItemContinuationToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItemContinuationToolStripLabel, Me.ItemContinuationToolStripTextBox, Me.FillByItemContinuationToolStripButton})
        Me.FillByItemContinuationToolStrip.Name = "FillByItemContinuationToolStrip"
        Me.FillByItemContinuationToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByItemContinuationToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.FillByItemContinuationToolStrip.Visible = False
        '
        'ItemContinuationToolStripLabel
        '
        Me.ItemContinuationToolStripLabel.Name = "ItemContinuationToolStripLabel"
        Me.ItemContinuationToolStripLabel.Text = "Item Continuation Tool Strip Label"
        '
        'ItemContinuationToolStripTextBox
        '
        Me.ItemContinuationToolStripTextBox.Name = "ItemContinuationToolStripTextBox"
        '
        'FillByItemContinuationToolStripButton
        '
        Me.FillByItemContinuationToolStripButton.Name = "FillByItemContinuationToolStripButton"
        Me.FillByItemContinuationToolStripButton.Text = "Fill By Item Continuation Tool Strip"
        '
        'FillByItcodeContinueToolStrip
        '
        Me.FillByItcodeContinueToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItemCodeToolStripLabel1, Me.ItemCodeToolStripTextBox1, Me.ItemContinuationToolStripLabel1, Me.ItemContinuationToolStripTextBox1, Me.FillByItcodeContinueToolStripButton})
        Me.FillByItcodeContinueToolStrip.Name = "FillByItcodeContinueToolStrip"
        Me.FillByItcodeContinueToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByItcodeContinueToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.FillByItcodeContinueToolStrip.Visible = False
        '
        'ItemCodeToolStripLabel1
        '
        Me.ItemCodeToolStripLabel1.Name = "ItemCodeToolStripLabel1"
        Me.ItemCodeToolStripLabel1.Text = "Item Code Tool Strip Label1"
        '
        'ItemCodeToolStripTextBox1
        '
        Me.ItemCodeToolStripTextBox1.Name = "ItemCodeToolStripTextBox1"
        '
        'ItemContinuationToolStripLabel1
        '
        Me.ItemContinuationToolStripLabel1.Name = "ItemContinuationToolStripLabel1"
        Me.ItemContinuationToolStripLabel1.Text = "Item Continuation Tool Strip Label1"
        '
        'ItemContinuationToolStripTextBox1
        '
        Me.ItemContinuationToolStripTextBox1.Name = "ItemContinuationToolStripTextBox1"
        '
        'FillByItcodeContinueToolStripButton
        '
        Me.FillByItcodeContinueToolStripButton.Name = "FillByItcodeContinueToolStripButton"
        Me.FillByItcodeContinueToolStripButton.Text = "Fill By Itcode Continue Tool Strip"
        '
        'FillByBarcodeContinueToolStrip
        '
        Me.FillByBarcodeContinueToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItemBarcodeToolStripLabel1, Me.ItemBarcodeToolStripTextBox1, Me.ItemContinuationToolStripLabel2, Me.ItemContinuationToolStripTextBox2, Me.FillByBarcodeContinueToolStripButton})
        Me.FillByBarcodeContinueToolStrip.Name = "FillByBarcodeContinueToolStrip"
        Me.FillByBarcodeContinueToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByBarcodeContinueToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.FillByBarcodeContinueToolStrip.Visible = False
        '
        'ItemBarcodeToolStripLabel1
        '
        Me.ItemBarcodeToolStripLabel1.Name = "ItemBarcodeToolStripLabel1"
        Me.ItemBarcodeToolStripLabel1.Text = "Item Barcode Tool Strip Label1"
        '
        'ItemBarcodeToolStripTextBox1
        '
        Me.ItemBarcodeToolStripTextBox1.Name = "ItemBarcodeToolStripTextBox1"
        '
        'ItemContinuationToolStripLabel2
        '
        Me.ItemContinuationToolStripLabel2.Name = "ItemContinuationToolStripLabel2"
        Me.ItemContinuationToolStripLabel2.Text = "Item Continuation Tool Strip Label2"
        '
        'ItemContinuationToolStripTextBox2
        '
        Me.ItemContinuationToolStripTextBox2.Name = "ItemContinuationToolStripTextBox2"
        '
        'FillByBarcodeContinueToolStripButton
        '
        Me.FillByBarcodeContinueToolStripButton.Name = "FillByBarcodeContinueToolStripButton"
        Me.FillByBarcodeContinueToolStripButton.Text = "Fill By Barcode Continue Tool Strip"
        '
        'ContextMenuStrip3
        '
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RefreshItemsToolStripMenuItem, Me.RefreshLedgersToolStripMenuItem, Me.RefreshAllToolStripMenuItem})
        Me.ContextMenuStrip3.Name = "ContextMenuStrip3"
        '
        'RefreshItemsToolStripMenuItem
        '
        Me.RefreshItemsToolStripMenuItem.Name = "RefreshItemsToolStripMenuItem"
        Me.RefreshItemsToolStripMenuItem.Text = "Refresh Items"
        '
        'RefreshAllToolStripMenuItem
        '
        Me.RefreshAllToolStripMenuItem.Name = "RefreshAllToolStripMenuItem"
        Me.RefreshAllToolStripMenuItem.Text = "Refresh All"
        '
        'RefreshLedgersToolStripMenuItem
        '
        Me.RefreshLedgersToolStripMenuItem.Name = "RefreshLedgersToolStripMenuItem"
        Me.RefreshLedgersToolStripMenuItem.Text = "Refresh Ledgers"
        '
        'ContextMenuStrip4
        '
        Me.ContextMenuStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SalesToolStripMenuItem, Me.POSToolStripMenuItem, Me.CashMemoToolStripMenuItem, Me.ServiceRegisterToolStripMenuItem, Me.SalesReturnToolStripMenuItem, Me.SalesOrderToolStripMenuItem, Me.ToolStripSeparator1, Me.PurchaseToolStripMenuItem, Me.LocalPurchaseToolStripMenuItem, Me.PurchaseReturnToolStripMenuItem, Me.ToolStripSeparator2, Me.QuotationToolStripMenuItem, Me.PurchaseOrderToolStripMenuItem, Me.ReceiptNoteToolStripMenuItem, Me.DeliveryNoteToolStripMenuItem, Me.ProformaInvoiceToolStripMenuItem, Me.ProductionToolStripMenuItem, Me.JobCardToolStripMenuItem, Me.StockTransferToolStripMenuItem, Me.LocationTransferToolStripMenuItem, Me.ToolStripSeparator3, Me.OpeningStockToolStripMenuItem, Me.StockAdjustmentINToolStripMenuItem, Me.StockAdjustmentOUTToolStripMenuItem, Me.PhysicalStockToolStripMenuItem})
        Me.ContextMenuStrip4.Name = "ContextMenuStrip4"
        '
        'SalesOrderToolStripMenuItem
        '
        Me.SalesOrderToolStripMenuItem.Name = "SalesOrderToolStripMenuItem"
        Me.SalesOrderToolStripMenuItem.Text = "Sales Order"
        '
        'SalesToolStripMenuItem
        '
        Me.SalesToolStripMenuItem.Name = "SalesToolStripMenuItem"
        Me.SalesToolStripMenuItem.Text = "Sales"
        '
        'PurchaseToolStripMenuItem
        '
        Me.PurchaseToolStripMenuItem.Name = "PurchaseToolStripMenuItem"
        Me.PurchaseToolStripMenuItem.Text = "Purchase"
        '
        'CashMemoToolStripMenuItem
        '
        Me.CashMemoToolStripMenuItem.Name = "CashMemoToolStripMenuItem"
        Me.CashMemoToolStripMenuItem.Text = "Cash Memo"
        '
        'ServiceRegisterToolStripMenuItem
        '
        Me.ServiceRegisterToolStripMenuItem.Name = "ServiceRegisterToolStripMenuItem"
        Me.ServiceRegisterToolStripMenuItem.Text = "Service Register"
        '
        'POSToolStripMenuItem
        '
        Me.POSToolStripMenuItem.Name = "POSToolStripMenuItem"
        Me.POSToolStripMenuItem.Text = "POS"
        '
        'SalesReturnToolStripMenuItem
        '
        Me.SalesReturnToolStripMenuItem.Name = "SalesReturnToolStripMenuItem"
        Me.SalesReturnToolStripMenuItem.Text = "Sales Return"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'LocalPurchaseToolStripMenuItem
        '
        Me.LocalPurchaseToolStripMenuItem.Name = "LocalPurchaseToolStripMenuItem"
        Me.LocalPurchaseToolStripMenuItem.Text = "Local Purchase"
        '
        'PurchaseReturnToolStripMenuItem
        '
        Me.PurchaseReturnToolStripMenuItem.Name = "PurchaseReturnToolStripMenuItem"
        Me.PurchaseReturnToolStripMenuItem.Text = "Purchase Return"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'QuotationToolStripMenuItem
        '
        Me.QuotationToolStripMenuItem.Name = "QuotationToolStripMenuItem"
        Me.QuotationToolStripMenuItem.Text = "Quotation"
        '
        'PurchaseOrderToolStripMenuItem
        '
        Me.PurchaseOrderToolStripMenuItem.Name = "PurchaseOrderToolStripMenuItem"
        Me.PurchaseOrderToolStripMenuItem.Text = "Purchase Order"
        '
        'ReceiptNoteToolStripMenuItem
        '
        Me.ReceiptNoteToolStripMenuItem.Name = "ReceiptNoteToolStripMenuItem"
        Me.ReceiptNoteToolStripMenuItem.Text = "Receipt Note"
        '
        'DeliveryNoteToolStripMenuItem
        '
        Me.DeliveryNoteToolStripMenuItem.Name = "DeliveryNoteToolStripMenuItem"
        Me.DeliveryNoteToolStripMenuItem.Text = "Delivery Note"
        '
        'ProformaInvoiceToolStripMenuItem
        '
        Me.ProformaInvoiceToolStripMenuItem.Name = "ProformaInvoiceToolStripMenuItem"
        Me.ProformaInvoiceToolStripMenuItem.Text = "Proforma Invoice"
        '
        'ProductionToolStripMenuItem
        '
        Me.ProductionToolStripMenuItem.Name = "ProductionToolStripMenuItem"
        Me.ProductionToolStripMenuItem.Text = "Production"
        '
        'JobCardToolStripMenuItem
        '
        Me.JobCardToolStripMenuItem.Name = "JobCardToolStripMenuItem"
        Me.JobCardToolStripMenuItem.Text = "Job Card"
        '
        'StockTransferToolStripMenuItem
        '
        Me.StockTransferToolStripMenuItem.Name = "StockTransferToolStripMenuItem"
        Me.StockTransferToolStripMenuItem.Text = "Stock Transfer"
        '
        'LocationTransferToolStripMenuItem
        '
        Me.LocationTransferToolStripMenuItem.Name = "LocationTransferToolStripMenuItem"
        Me.LocationTransferToolStripMenuItem.Text = "Location Transfer"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        '
        'OpeningStockToolStripMenuItem
        '
        Me.OpeningStockToolStripMenuItem.Name = "OpeningStockToolStripMenuItem"
        Me.OpeningStockToolStripMenuItem.Text = "Opening Stock"
        '
        'StockAdjustmentINToolStripMenuItem
        '
        Me.StockAdjustmentINToolStripMenuItem.Name = "StockAdjustmentINToolStripMenuItem"
        Me.StockAdjustmentINToolStripMenuItem.Text = "Stock Adjustment IN"
        '
        'StockAdjustmentOUTToolStripMenuItem
        '
        Me.StockAdjustmentOUTToolStripMenuItem.Name = "StockAdjustmentOUTToolStripMenuItem"
        Me.StockAdjustmentOUTToolStripMenuItem.Text = "Stock Adjustment OUT"
        '
        'PhysicalStockToolStripMenuItem
        '
        Me.PhysicalStockToolStripMenuItem.Name = "PhysicalStockToolStripMenuItem"
        Me.PhysicalStockToolStripMenuItem.Text = "Physical Stock"
        '
        'PartyContextStrip
        '
        Me.PartyContextStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelectPartyToolStripMenuItem, Me.CreateNewPartyToolStripMenuItem, Me.WalkinCustomersToolStripMenuItem, Me.ToolStripSeparator4, Me.SelectCustomerToolStripMenuItem, Me.SelectSupplierToolStripMenuItem})
        Me.PartyContextStrip.Name = "PartyContextStrip"
        '
        'SelectPartyToolStripMenuItem
        '
        Me.SelectPartyToolStripMenuItem.Name = "SelectPartyToolStripMenuItem"
        Me.SelectPartyToolStripMenuItem.Text = "Select Party"
        '
        'CreateNewPartyToolStripMenuItem
        '
        Me.CreateNewPartyToolStripMenuItem.Name = "CreateNewPartyToolStripMenuItem"
        Me.CreateNewPartyToolStripMenuItem.Text = "Create New Party"
        '
        'WalkinCustomersToolStripMenuItem
        '
        Me.WalkinCustomersToolStripMenuItem.Name = "WalkinCustomersToolStripMenuItem"
        Me.WalkinCustomersToolStripMenuItem.Text = "Walkin Customers"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        '
        'SelectCustomerToolStripMenuItem
        '
        Me.SelectCustomerToolStripMenuItem.Name = "SelectCustomerToolStripMenuItem"
        Me.SelectCustomerToolStripMenuItem.Text = "Select Customer"
        '
        'SelectSupplierToolStripMenuItem
        '
        Me.SelectSupplierToolStripMenuItem.Name = "SelectSupplierToolStripMenuItem"
        Me.SelectSupplierToolStripMenuItem.Text = "Select Supplier"
        '
        'FillByLedAccountSpecificToolStrip
        '
        Me.FillByLedAccountSpecificToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedAccountSpecificToolStripLabel, Me.LedAccountSpecificToolStripTextBox, Me.FillByLedAccountSpecificToolStripButton})
        Me.FillByLedAccountSpecificToolStrip.Name = "FillByLedAccountSpecificToolStrip"
        Me.FillByLedAccountSpecificToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByLedAccountSpecificToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.FillByLedAccountSpecificToolStrip.Visible = False
        '
        'LedAccountSpecificToolStripLabel
        '
        Me.LedAccountSpecificToolStripLabel.Name = "LedAccountSpecificToolStripLabel"
        Me.LedAccountSpecificToolStripLabel.Text = "Led Account Specific Tool Strip Label"
        '
        'LedAccountSpecificToolStripTextBox
        '
        Me.LedAccountSpecificToolStripTextBox.Name = "LedAccountSpecificToolStripTextBox"
        '
        'FillByLedAccountSpecificToolStripButton
        '
        Me.FillByLedAccountSpecificToolStripButton.Name = "FillByLedAccountSpecificToolStripButton"
        Me.FillByLedAccountSpecificToolStripButton.Text = "Fill By Led Account Specific Tool Strip"
        '
        'ExcelImportToolStripMenuItem
        '
        Me.ExcelImportToolStripMenuItem.Name = "ExcelImportToolStripMenuItem"
        Me.ExcelImportToolStripMenuItem.Text = "Excel Import"
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PreviousDealsTransantionsHistoryToolStripMenuItem, Me.ToolStripSeparator5, Me.EnableDisableColumnsToolStripMenuItem, Me.StockOrderRequestToolStripMenuItem, Me.WeighingScalePriceUpdaterToolStripMenuItem, Me.ToolStripSeparator6, Me.LabelPrintingToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        '
        'PreviousDealsTransantionsHistoryToolStripMenuItem
        '
        Me.PreviousDealsTransantionsHistoryToolStripMenuItem.Name = "PreviousDealsTransantionsHistoryToolStripMenuItem"
        Me.PreviousDealsTransantionsHistoryToolStripMenuItem.Text = "Previous Deals Transantions History"
        '
        'EnableDisableColumnsToolStripMenuItem
        '
        Me.EnableDisableColumnsToolStripMenuItem.Name = "EnableDisableColumnsToolStripMenuItem"
        Me.EnableDisableColumnsToolStripMenuItem.Text = "Enable Disable Columns"
        '
        'StockOrderRequestToolStripMenuItem
        '
        Me.StockOrderRequestToolStripMenuItem.Name = "StockOrderRequestToolStripMenuItem"
        Me.StockOrderRequestToolStripMenuItem.Text = "Stock Order Request"
        '
        'WeighingScalePriceUpdaterToolStripMenuItem
        '
        Me.WeighingScalePriceUpdaterToolStripMenuItem.Name = "WeighingScalePriceUpdaterToolStripMenuItem"
        Me.WeighingScalePriceUpdaterToolStripMenuItem.Text = "Weighing Scale Price Updater"
        '
        'LabelPrintingToolStripMenuItem
        '
        Me.LabelPrintingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BarcodePrintToolStripMenuItem, Me.BarcodeBulkPrintToolStripMenuItem, Me.BatchCodePrintToolStripMenuItem, Me.BatchCodeBulkPrintToolStripMenuItem})
        Me.LabelPrintingToolStripMenuItem.Name = "LabelPrintingToolStripMenuItem"
        Me.LabelPrintingToolStripMenuItem.Text = "Label Printing"
        '
        'BarcodePrintToolStripMenuItem
        '
        Me.BarcodePrintToolStripMenuItem.Name = "BarcodePrintToolStripMenuItem"
        Me.BarcodePrintToolStripMenuItem.Text = "Barcode Print"
        '
        'BarcodeBulkPrintToolStripMenuItem
        '
        Me.BarcodeBulkPrintToolStripMenuItem.Name = "BarcodeBulkPrintToolStripMenuItem"
        Me.BarcodeBulkPrintToolStripMenuItem.Text = "Barcode Bulk Print"
        '
        'BatchCodePrintToolStripMenuItem
        '
        Me.BatchCodePrintToolStripMenuItem.Name = "BatchCodePrintToolStripMenuItem"
        Me.BatchCodePrintToolStripMenuItem.Text = "Batch Code Print"
        '
        'BatchCodeBulkPrintToolStripMenuItem
        '
        Me.BatchCodeBulkPrintToolStripMenuItem.Name = "BatchCodeBulkPrintToolStripMenuItem"
        Me.BatchCodeBulkPrintToolStripMenuItem.Text = "Batch Code Bulk Print"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        '
        'FillByConvBarcodeToolStrip
        '
        Me.FillByConvBarcodeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConvBarcodeToolStripLabel, Me.ConvBarcodeToolStripTextBox, Me.FillByConvBarcodeToolStripButton})
        Me.FillByConvBarcodeToolStrip.Name = "FillByConvBarcodeToolStrip"
        Me.FillByConvBarcodeToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByConvBarcodeToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.FillByConvBarcodeToolStrip.Visible = False
        '
        'ConvBarcodeToolStripLabel
        '
        Me.ConvBarcodeToolStripLabel.Name = "ConvBarcodeToolStripLabel"
        Me.ConvBarcodeToolStripLabel.Text = "Conv Barcode Tool Strip Label"
        '
        'ConvBarcodeToolStripTextBox
        '
        Me.ConvBarcodeToolStripTextBox.Name = "ConvBarcodeToolStripTextBox"
        '
        'FillByConvBarcodeToolStripButton
        '
        Me.FillByConvBarcodeToolStripButton.Name = "FillByConvBarcodeToolStripButton"
        Me.FillByConvBarcodeToolStripButton.Text = "Fill By Conv Barcode Tool Strip"
        '
        'FillByConvItemCodeToolStrip
        '
        Me.FillByConvItemCodeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConvItemCodeToolStripLabel, Me.ConvItemCodeToolStripTextBox, Me.FillByConvItemCodeToolStripButton})
        Me.FillByConvItemCodeToolStrip.Name = "FillByConvItemCodeToolStrip"
        Me.FillByConvItemCodeToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByConvItemCodeToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.FillByConvItemCodeToolStrip.Visible = False
        '
        'ConvItemCodeToolStripLabel
        '
        Me.ConvItemCodeToolStripLabel.Name = "ConvItemCodeToolStripLabel"
        Me.ConvItemCodeToolStripLabel.Text = "Conv Item Code Tool Strip Label"
        '
        'ConvItemCodeToolStripTextBox
        '
        Me.ConvItemCodeToolStripTextBox.Name = "ConvItemCodeToolStripTextBox"
        '
        'FillByConvItemCodeToolStripButton
        '
        Me.FillByConvItemCodeToolStripButton.Name = "FillByConvItemCodeToolStripButton"
        Me.FillByConvItemCodeToolStripButton.Text = "Fill By Conv Item Code Tool Strip"
        '
        'FillByItemContinuationToolStrip1
        '
        Me.FillByItemContinuationToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItemContinuationToolStripLabel3, Me.ItemContinuationToolStripTextBox3, Me.FillByItemContinuationToolStripButton1})
        Me.FillByItemContinuationToolStrip1.Name = "FillByItemContinuationToolStrip1"
        Me.FillByItemContinuationToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.FillByItemContinuationToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.FillByItemContinuationToolStrip1.Visible = False
        '
        'ItemContinuationToolStripLabel3
        '
        Me.ItemContinuationToolStripLabel3.Name = "ItemContinuationToolStripLabel3"
        Me.ItemContinuationToolStripLabel3.Text = "Item Continuation Tool Strip Label3"
        '
        'ItemContinuationToolStripTextBox3
        '
        Me.ItemContinuationToolStripTextBox3.Name = "ItemContinuationToolStripTextBox3"
        '
        'FillByItemContinuationToolStripButton1
        '
        Me.FillByItemContinuationToolStripButton1.Name = "FillByItemContinuationToolStripButton1"
        Me.FillByItemContinuationToolStripButton1.Text = "Fill By Item Continuation Tool Strip Button1"
        '
        'TransactionsTBLDataGridView
        '
        Me.TransactionsTBLDataGridView.AllowUserToAddRows = False
        Me.TransactionsTBLDataGridView.AutoGenerateColumns = False
        Me.TransactionsTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TransactionsTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.MTransactionBranch, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn83, Me.DataGridViewTextBoxColumn84, Me.DataGridViewTextBoxColumn85, Me.DataGridViewTextBoxColumn86, Me.DataGridViewTextBoxColumn87, Me.DataGridViewTextBoxColumn88, Me.DataGridViewTextBoxColumn89, Me.DataGridViewTextBoxColumn90, Me.DataGridViewTextBoxColumn91, Me.DataGridViewTextBoxColumn92, Me.DataGridViewTextBoxColumn169, Me.DataGridViewTextBoxColumn170, Me.DataGridViewTextBoxColumn171, Me.DataGridViewTextBoxColumn172, Me.DataGridViewTextBoxColumn173, Me.DataGridViewTextBoxColumn174, Me.DataGridViewTextBoxColumn175, Me.DataGridViewTextBoxColumn176, Me.DataGridViewTextBoxColumn177, Me.DataGridViewTextBoxColumn178, Me.DataGridViewTextBoxColumn179, Me.DataGridViewTextBoxColumn290, Me.DataGridViewTextBoxColumn291, Me.DataGridViewTextBoxColumn292, Me.DataGridViewTextBoxColumn293, Me.DataGridViewTextBoxColumn294, Me.DataGridViewTextBoxColumn295, Me.DataGridViewTextBoxColumn296, Me.DataGridViewTextBoxColumn297, Me.DataGridViewTextBoxColumn298, Me.DataGridViewTextBoxColumn299, Me.DataGridViewTextBoxColumn300, Me.DataGridViewTextBoxColumn301, Me.DataGridViewTextBoxColumn302, Me.DataGridViewTextBoxColumn303, Me.DataGridViewTextBoxColumn304, Me.DataGridViewTextBoxColumn305, Me.MSOrderRef, Me.DataGridViewTextBoxColumn306, Me.DataGridViewTextBoxColumn307, Me.DataGridViewTextBoxColumn308, Me.DataGridViewTextBoxColumn309, Me.DataGridViewTextBoxColumn310, Me.DataGridViewTextBoxColumn311, Me.DataGridViewTextBoxColumn312, Me.DataGridViewTextBoxColumn313, Me.DataGridViewTextBoxColumn314, Me.DataGridViewTextBoxColumn315, Me.DataGridViewTextBoxColumn316, Me.DataGridViewTextBoxColumn317, Me.DataGridViewTextBoxColumn318, Me.MLastCost, Me.MLastCostTotal, Me.MAverageCost, Me.MAverageCostTotal, Me.MlandingCost, Me.MlandingCostTotal, Me.DataGridViewTextBoxColumn319, Me.MImage, Me.DataGridViewTextBoxColumn320, Me.DataGridViewTextBoxColumn321, Me.DataGridViewTextBoxColumn322})
        Me.TransactionsTBLDataGridView.DataSource = Me.TransactionsTBLBindingSource
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "MID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "MID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "MVoucherName"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "MVoucherName"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "MVoucherType"
        Me.DataGridViewTextBoxColumn2.HeaderText = "MVoucherType"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "MInvNo"
        Me.DataGridViewTextBoxColumn3.HeaderText = "MInvNo"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "MParty"
        Me.DataGridViewTextBoxColumn4.HeaderText = "MParty"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "MTaxNo"
        Me.DataGridViewTextBoxColumn5.HeaderText = "MTaxNo"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "MReference"
        Me.DataGridViewTextBoxColumn6.HeaderText = "MReference"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "MDate"
        Me.DataGridViewTextBoxColumn7.HeaderText = "MDate"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "MTime"
        Me.DataGridViewTextBoxColumn8.HeaderText = "MTime"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "MPriceList"
        Me.DataGridViewTextBoxColumn9.HeaderText = "MPriceList"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "MEmployee"
        Me.DataGridViewTextBoxColumn10.HeaderText = "MEmployee"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "MMop"
        Me.DataGridViewTextBoxColumn11.HeaderText = "MMop"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "MUser"
        Me.DataGridViewTextBoxColumn12.HeaderText = "MUser"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "MBranch"
        Me.DataGridViewTextBoxColumn13.HeaderText = "MBranch"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "MSlNo"
        Me.DataGridViewTextBoxColumn14.HeaderText = "MSlNo"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "MItemName"
        Me.DataGridViewTextBoxColumn15.HeaderText = "MItemName"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "MItemNameOthLang"
        Me.DataGridViewTextBoxColumn16.HeaderText = "MItemNameOthLang"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "MItemCode"
        Me.DataGridViewTextBoxColumn17.HeaderText = "MItemCode"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "MBarcode"
        Me.DataGridViewTextBoxColumn18.HeaderText = "MBarcode"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "MModeOfItem"
        Me.DataGridViewTextBoxColumn19.HeaderText = "MModeOfItem"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "MUnit"
        Me.DataGridViewTextBoxColumn20.HeaderText = "MUnit"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "MCategory"
        Me.DataGridViewTextBoxColumn21.HeaderText = "MCategory"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "MManufacturer"
        Me.DataGridViewTextBoxColumn22.HeaderText = "MManufacturer"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "MRack"
        Me.DataGridViewTextBoxColumn23.HeaderText = "MRack"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "MBatchCode"
        Me.DataGridViewTextBoxColumn24.HeaderText = "MBatchCode"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "MBatchExpiry"
        Me.DataGridViewTextBoxColumn25.HeaderText = "MBatchExpiry"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "MTaxClass"
        Me.DataGridViewTextBoxColumn26.HeaderText = "MTaxClass"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "MTaxPer"
        Me.DataGridViewTextBoxColumn27.HeaderText = "MTaxPer"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "MQty"
        Me.DataGridViewTextBoxColumn28.HeaderText = "MQty"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "MQtyIN"
        Me.DataGridViewTextBoxColumn29.HeaderText = "MQtyIN"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "MQtyOUT"
        Me.DataGridViewTextBoxColumn30.HeaderText = "MQtyOUT"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "MRate"
        Me.DataGridViewTextBoxColumn31.HeaderText = "MRate"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "MDiscountPercPerItem"
        Me.DataGridViewTextBoxColumn32.HeaderText = "MDiscountPercPerItem"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "MDiscAmtPerItem"
        Me.DataGridViewTextBoxColumn33.HeaderText = "MDiscAmtPerItem"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "MTaxableRatePerItem"
        Me.DataGridViewTextBoxColumn34.HeaderText = "MTaxableRatePerItem"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "MTaxRatePerItem"
        Me.DataGridViewTextBoxColumn35.HeaderText = "MTaxRatePerItem"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "MTaxableRateWithTax"
        Me.DataGridViewTextBoxColumn36.HeaderText = "MTaxableRateWithTax"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "MSgstPer"
        Me.DataGridViewTextBoxColumn37.HeaderText = "MSgstPer"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "MSgstAmtTotal"
        Me.DataGridViewTextBoxColumn38.HeaderText = "MSgstAmtTotal"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "MCgstPer"
        Me.DataGridViewTextBoxColumn39.HeaderText = "MCgstPer"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "MCgstAmtTotal"
        Me.DataGridViewTextBoxColumn40.HeaderText = "MCgstAmtTotal"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "MIGstPer"
        Me.DataGridViewTextBoxColumn41.HeaderText = "MIGstPer"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "MIgstAmtTotal"
        Me.DataGridViewTextBoxColumn42.HeaderText = "MIgstAmtTotal"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "MCessPer"
        Me.DataGridViewTextBoxColumn43.HeaderText = "MCessPer"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "MCessAmtTotal"
        Me.DataGridViewTextBoxColumn44.HeaderText = "MCessAmtTotal"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "MGrandTotal"
        Me.DataGridViewTextBoxColumn45.HeaderText = "MGrandTotal"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "MDiscountTotal"
        Me.DataGridViewTextBoxColumn46.HeaderText = "MDiscountTotal"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "MTaxableTotal"
        Me.DataGridViewTextBoxColumn47.HeaderText = "MTaxableTotal"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "MTaxTotal"
        Me.DataGridViewTextBoxColumn48.HeaderText = "MTaxTotal"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "MNetTotal"
        Me.DataGridViewTextBoxColumn49.HeaderText = "MNetTotal"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "MCostRate"
        Me.DataGridViewTextBoxColumn50.HeaderText = "MCostRate"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "MSalesRate"
        Me.DataGridViewTextBoxColumn51.HeaderText = "MSalesRate"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "MWholeSaleRate"
        Me.DataGridViewTextBoxColumn52.HeaderText = "MWholeSaleRate"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "MMrpRate"
        Me.DataGridViewTextBoxColumn53.HeaderText = "MMrpRate"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "MProfitPerQty"
        Me.DataGridViewTextBoxColumn54.HeaderText = "MProfitPerQty"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "MProfitTotal"
        Me.DataGridViewTextBoxColumn55.HeaderText = "MProfitTotal"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "MLineDescription"
        Me.DataGridViewTextBoxColumn56.HeaderText = "MLineDescription"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "MProcessingStatus"
        Me.DataGridViewTextBoxColumn57.HeaderText = "MProcessingStatus"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "MBatchStatus"
        Me.DataGridViewTextBoxColumn58.HeaderText = "MBatchStatus"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "MUnitConvStatus"
        Me.DataGridViewTextBoxColumn59.HeaderText = "MUnitConvStatus"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "MDestinationBranch"
        Me.DataGridViewTextBoxColumn60.HeaderText = "MDestinationBranch"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.MTransactionBranch.DataPropertyName = "MTransactionBranch"
        Me.MTransactionBranch.HeaderText = "MTransactionBranch"
        Me.MTransactionBranch.Name = "MTransactionBranch"
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "MProcessStatus"
        Me.DataGridViewTextBoxColumn61.HeaderText = "MProcessStatus"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "MBatchPackingDt"
        Me.DataGridViewTextBoxColumn62.HeaderText = "MBatchPackingDt"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "MItemDescription"
        Me.DataGridViewTextBoxColumn63.HeaderText = "MItemDescription"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "MImportingReference"
        Me.DataGridViewTextBoxColumn64.HeaderText = "MImportingReference"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "MPartyItemReference"
        Me.DataGridViewTextBoxColumn65.HeaderText = "MPartyItemReference"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "MWarranty"
        Me.DataGridViewTextBoxColumn66.HeaderText = "MWarranty"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "MCountryOfOrigin"
        Me.DataGridViewTextBoxColumn67.HeaderText = "MCountryOfOrigin"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "MCustomize1"
        Me.DataGridViewTextBoxColumn68.HeaderText = "MCustomize1"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "MCustomize2"
        Me.DataGridViewTextBoxColumn69.HeaderText = "MCustomize2"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "MCustomize3"
        Me.DataGridViewTextBoxColumn70.HeaderText = "MCustomize3"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        Me.DataGridViewTextBoxColumn83.DataPropertyName = "MImportVoucher"
        Me.DataGridViewTextBoxColumn83.HeaderText = "MImportVoucher"
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        Me.DataGridViewTextBoxColumn84.DataPropertyName = "MImportVoucherNo"
        Me.DataGridViewTextBoxColumn84.HeaderText = "MImportVoucherNo"
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        Me.DataGridViewTextBoxColumn85.DataPropertyName = "MImportVoucherReference"
        Me.DataGridViewTextBoxColumn85.HeaderText = "MImportVoucherReference"
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        Me.DataGridViewTextBoxColumn86.DataPropertyName = "MImportVoucherDate"
        Me.DataGridViewTextBoxColumn86.HeaderText = "MImportVoucherDate"
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        Me.DataGridViewTextBoxColumn87.DataPropertyName = "MStkLocation"
        Me.DataGridViewTextBoxColumn87.HeaderText = "MStkLocation"
        Me.DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87"
        Me.DataGridViewTextBoxColumn88.DataPropertyName = "MProjectRef"
        Me.DataGridViewTextBoxColumn88.HeaderText = "MProjectRef"
        Me.DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88"
        Me.DataGridViewTextBoxColumn89.DataPropertyName = "MArea"
        Me.DataGridViewTextBoxColumn89.HeaderText = "MArea"
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        Me.DataGridViewTextBoxColumn90.DataPropertyName = "MTotalCost"
        Me.DataGridViewTextBoxColumn90.HeaderText = "MTotalCost"
        Me.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90"
        Me.DataGridViewTextBoxColumn91.DataPropertyName = "MTAXCatShortNo"
        Me.DataGridViewTextBoxColumn91.HeaderText = "MTAXCatShortNo"
        Me.DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91"
        Me.DataGridViewTextBoxColumn92.DataPropertyName = "MRateExtraAddDivided"
        Me.DataGridViewTextBoxColumn92.HeaderText = "MRateExtraAddDivided"
        Me.DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92"
        Me.DataGridViewTextBoxColumn169.DataPropertyName = "MTotalLandingCost"
        Me.DataGridViewTextBoxColumn169.HeaderText = "MTotalLandingCost"
        Me.DataGridViewTextBoxColumn169.Name = "DataGridViewTextBoxColumn169"
        Me.DataGridViewTextBoxColumn170.DataPropertyName = "MLandingCostPerUnit"
        Me.DataGridViewTextBoxColumn170.HeaderText = "MLandingCostPerUnit"
        Me.DataGridViewTextBoxColumn170.Name = "DataGridViewTextBoxColumn170"
        Me.DataGridViewTextBoxColumn171.DataPropertyName = "MPartyState"
        Me.DataGridViewTextBoxColumn171.HeaderText = "MPartyState"
        Me.DataGridViewTextBoxColumn171.Name = "DataGridViewTextBoxColumn171"
        Me.DataGridViewTextBoxColumn172.DataPropertyName = "MPartyStateCode"
        Me.DataGridViewTextBoxColumn172.HeaderText = "MPartyStateCode"
        Me.DataGridViewTextBoxColumn172.Name = "DataGridViewTextBoxColumn172"
        Me.DataGridViewTextBoxColumn173.DataPropertyName = "MGSTTransactonType"
        Me.DataGridViewTextBoxColumn173.HeaderText = "MGSTTransactonType"
        Me.DataGridViewTextBoxColumn173.Name = "DataGridViewTextBoxColumn173"
        Me.DataGridViewTextBoxColumn174.DataPropertyName = "MGSTBusinessType"
        Me.DataGridViewTextBoxColumn174.HeaderText = "MGSTBusinessType"
        Me.DataGridViewTextBoxColumn174.Name = "DataGridViewTextBoxColumn174"
        Me.DataGridViewTextBoxColumn175.DataPropertyName = "MConvCurrencyNM"
        Me.DataGridViewTextBoxColumn175.HeaderText = "MConvCurrencyNM"
        Me.DataGridViewTextBoxColumn175.Name = "DataGridViewTextBoxColumn175"
        Me.DataGridViewTextBoxColumn176.DataPropertyName = "MConvCurrencyRate"
        Me.DataGridViewTextBoxColumn176.HeaderText = "MConvCurrencyRate"
        Me.DataGridViewTextBoxColumn176.Name = "DataGridViewTextBoxColumn176"
        Me.DataGridViewTextBoxColumn177.DataPropertyName = "MConvItemRate"
        Me.DataGridViewTextBoxColumn177.HeaderText = "MConvItemRate"
        Me.DataGridViewTextBoxColumn177.Name = "DataGridViewTextBoxColumn177"
        Me.DataGridViewTextBoxColumn178.DataPropertyName = "MConvPriceTotal"
        Me.DataGridViewTextBoxColumn178.HeaderText = "MConvPriceTotal"
        Me.DataGridViewTextBoxColumn178.Name = "DataGridViewTextBoxColumn178"
        Me.DataGridViewTextBoxColumn179.DataPropertyName = "MConvDiscTotal"
        Me.DataGridViewTextBoxColumn179.HeaderText = "MConvDiscTotal"
        Me.DataGridViewTextBoxColumn179.Name = "DataGridViewTextBoxColumn179"
        Me.DataGridViewTextBoxColumn290.DataPropertyName = "MConvNetPrice"
        Me.DataGridViewTextBoxColumn290.HeaderText = "MConvNetPrice"
        Me.DataGridViewTextBoxColumn290.Name = "DataGridViewTextBoxColumn290"
        Me.DataGridViewTextBoxColumn291.DataPropertyName = "MConvTaxTotal"
        Me.DataGridViewTextBoxColumn291.HeaderText = "MConvTaxTotal"
        Me.DataGridViewTextBoxColumn291.Name = "DataGridViewTextBoxColumn291"
        Me.DataGridViewTextBoxColumn292.DataPropertyName = "MConvNetTotal"
        Me.DataGridViewTextBoxColumn292.HeaderText = "MConvNetTotal"
        Me.DataGridViewTextBoxColumn292.Name = "DataGridViewTextBoxColumn292"
        Me.DataGridViewTextBoxColumn293.DataPropertyName = "MUpdRetaiPricePer"
        Me.DataGridViewTextBoxColumn293.HeaderText = "MUpdRetaiPricePer"
        Me.DataGridViewTextBoxColumn293.Name = "DataGridViewTextBoxColumn293"
        Me.DataGridViewTextBoxColumn294.DataPropertyName = "MUpdRetaiPriceAmt"
        Me.DataGridViewTextBoxColumn294.HeaderText = "MUpdRetaiPriceAmt"
        Me.DataGridViewTextBoxColumn294.Name = "DataGridViewTextBoxColumn294"
        Me.DataGridViewTextBoxColumn295.DataPropertyName = "MUpdWholesalePricePer"
        Me.DataGridViewTextBoxColumn295.HeaderText = "MUpdWholesalePricePer"
        Me.DataGridViewTextBoxColumn295.Name = "DataGridViewTextBoxColumn295"
        Me.DataGridViewTextBoxColumn296.DataPropertyName = "MUpdWholesalePriceAmt"
        Me.DataGridViewTextBoxColumn296.HeaderText = "MUpdWholesalePriceAmt"
        Me.DataGridViewTextBoxColumn296.Name = "DataGridViewTextBoxColumn296"
        Me.DataGridViewTextBoxColumn297.DataPropertyName = "MUpdMRPPer"
        Me.DataGridViewTextBoxColumn297.HeaderText = "MUpdMRPPer"
        Me.DataGridViewTextBoxColumn297.Name = "DataGridViewTextBoxColumn297"
        Me.DataGridViewTextBoxColumn298.DataPropertyName = "MUpdMRPAmt"
        Me.DataGridViewTextBoxColumn298.HeaderText = "MUpdMRPAmt"
        Me.DataGridViewTextBoxColumn298.Name = "DataGridViewTextBoxColumn298"
        Me.DataGridViewTextBoxColumn299.DataPropertyName = "MSection"
        Me.DataGridViewTextBoxColumn299.HeaderText = "MSection"
        Me.DataGridViewTextBoxColumn299.Name = "DataGridViewTextBoxColumn299"
        Me.DataGridViewTextBoxColumn300.DataPropertyName = "MServiceReminder"
        Me.DataGridViewTextBoxColumn300.HeaderText = "MServiceReminder"
        Me.DataGridViewTextBoxColumn300.Name = "DataGridViewTextBoxColumn300"
        Me.DataGridViewTextBoxColumn301.DataPropertyName = "MServiceRemindDays"
        Me.DataGridViewTextBoxColumn301.HeaderText = "MServiceRemindDays"
        Me.DataGridViewTextBoxColumn301.Name = "DataGridViewTextBoxColumn301"
        Me.DataGridViewTextBoxColumn302.DataPropertyName = "MServiceDueDate"
        Me.DataGridViewTextBoxColumn302.HeaderText = "MServiceDueDate"
        Me.DataGridViewTextBoxColumn302.Name = "DataGridViewTextBoxColumn302"
        Me.DataGridViewTextBoxColumn303.DataPropertyName = "MDueTittle"
        Me.DataGridViewTextBoxColumn303.HeaderText = "MDueTittle"
        Me.DataGridViewTextBoxColumn303.Name = "DataGridViewTextBoxColumn303"
        Me.DataGridViewTextBoxColumn304.DataPropertyName = "MNonTaxableValue"
        Me.DataGridViewTextBoxColumn304.HeaderText = "MNonTaxableValue"
        Me.DataGridViewTextBoxColumn304.Name = "DataGridViewTextBoxColumn304"
        Me.DataGridViewTextBoxColumn305.DataPropertyName = "MOrderType"
        Me.DataGridViewTextBoxColumn305.HeaderText = "MOrderType"
        Me.DataGridViewTextBoxColumn305.Name = "DataGridViewTextBoxColumn305"
        Me.MSOrderRef.DataPropertyName = "MSOrderRef"
        Me.MSOrderRef.HeaderText = "MSOrderRef"
        Me.MSOrderRef.Name = "MSOrderRef"
        Me.DataGridViewTextBoxColumn306.DataPropertyName = "MProfitPer"
        Me.DataGridViewTextBoxColumn306.HeaderText = "MProfitPer"
        Me.DataGridViewTextBoxColumn306.Name = "DataGridViewTextBoxColumn306"
        Me.DataGridViewTextBoxColumn307.DataPropertyName = "MFreeQty"
        Me.DataGridViewTextBoxColumn307.HeaderText = "MFreeQty"
        Me.DataGridViewTextBoxColumn307.Name = "DataGridViewTextBoxColumn307"
        Me.DataGridViewTextBoxColumn308.DataPropertyName = "MFreeAmt"
        Me.DataGridViewTextBoxColumn308.HeaderText = "MFreeAmt"
        Me.DataGridViewTextBoxColumn308.Name = "DataGridViewTextBoxColumn308"
        Me.DataGridViewTextBoxColumn309.DataPropertyName = "MFreePandL"
        Me.DataGridViewTextBoxColumn309.HeaderText = "MFreePandL"
        Me.DataGridViewTextBoxColumn309.Name = "DataGridViewTextBoxColumn309"
        Me.DataGridViewTextBoxColumn310.DataPropertyName = "MCountedQty"
        Me.DataGridViewTextBoxColumn310.HeaderText = "MCountedQty"
        Me.DataGridViewTextBoxColumn310.Name = "DataGridViewTextBoxColumn310"
        Me.DataGridViewTextBoxColumn311.DataPropertyName = "MNetCosting"
        Me.DataGridViewTextBoxColumn311.HeaderText = "MNetCosting"
        Me.DataGridViewTextBoxColumn311.Name = "DataGridViewTextBoxColumn311"
        Me.DataGridViewTextBoxColumn312.DataPropertyName = "MCoxtPlusTax"
        Me.DataGridViewTextBoxColumn312.HeaderText = "MCoxtPlusTax"
        Me.DataGridViewTextBoxColumn312.Name = "DataGridViewTextBoxColumn312"
        Me.DataGridViewTextBoxColumn313.DataPropertyName = "MOrderID"
        Me.DataGridViewTextBoxColumn313.HeaderText = "MOrderID"
        Me.DataGridViewTextBoxColumn313.Name = "DataGridViewTextBoxColumn313"
        Me.DataGridViewTextBoxColumn314.DataPropertyName = "MPrint"
        Me.DataGridViewTextBoxColumn314.HeaderText = "MPrint"
        Me.DataGridViewTextBoxColumn314.Name = "DataGridViewTextBoxColumn314"
        Me.DataGridViewTextBoxColumn315.DataPropertyName = "MKOTPass"
        Me.DataGridViewTextBoxColumn315.HeaderText = "MKOTPass"
        Me.DataGridViewTextBoxColumn315.Name = "DataGridViewTextBoxColumn315"
        Me.DataGridViewTextBoxColumn316.DataPropertyName = "MRebatePer"
        Me.DataGridViewTextBoxColumn316.HeaderText = "MRebatePer"
        Me.DataGridViewTextBoxColumn316.Name = "DataGridViewTextBoxColumn316"
        Me.DataGridViewTextBoxColumn317.DataPropertyName = "MRebateAmt"
        Me.DataGridViewTextBoxColumn317.HeaderText = "MRebateAmt"
        Me.DataGridViewTextBoxColumn317.Name = "DataGridViewTextBoxColumn317"
        Me.DataGridViewTextBoxColumn318.DataPropertyName = "MRebateSupplier"
        Me.DataGridViewTextBoxColumn318.HeaderText = "MRebateSupplier"
        Me.DataGridViewTextBoxColumn318.Name = "DataGridViewTextBoxColumn318"
        Me.MLastCost.DataPropertyName = "MLastCost"
        Me.MLastCost.HeaderText = "MLastCost"
        Me.MLastCost.Name = "MLastCost"
        Me.MLastCostTotal.DataPropertyName = "MLastCostTotal"
        Me.MLastCostTotal.HeaderText = "MLastCostTotal"
        Me.MLastCostTotal.Name = "MLastCostTotal"
        Me.MAverageCost.DataPropertyName = "MAverageCost"
        Me.MAverageCost.HeaderText = "MAverageCost"
        Me.MAverageCost.Name = "MAverageCost"
        Me.MAverageCostTotal.DataPropertyName = "MAverageCostTotal"
        Me.MAverageCostTotal.HeaderText = "MAverageCostTotal"
        Me.MAverageCostTotal.Name = "MAverageCostTotal"
        Me.MlandingCost.DataPropertyName = "MlandingCost"
        Me.MlandingCost.HeaderText = "MlandingCost"
        Me.MlandingCost.Name = "MlandingCost"
        Me.MlandingCostTotal.DataPropertyName = "MlandingCostTotal"
        Me.MlandingCostTotal.HeaderText = "MlandingCostTotal"
        Me.MlandingCostTotal.Name = "MlandingCostTotal"
        Me.DataGridViewTextBoxColumn319.DataPropertyName = "MImageURL"
        Me.DataGridViewTextBoxColumn319.HeaderText = "MImageURL"
        Me.DataGridViewTextBoxColumn319.Name = "DataGridViewTextBoxColumn319"
        Me.MImage.DataPropertyName = "MImage"
        Me.MImage.HeaderText = "MImage"
        Me.MImage.Name = "MImage"
        Me.DataGridViewTextBoxColumn320.DataPropertyName = "MUniqueLineIDVoucher"
        Me.DataGridViewTextBoxColumn320.HeaderText = "MUniqueLineIDVoucher"
        Me.DataGridViewTextBoxColumn320.Name = "DataGridViewTextBoxColumn320"
        Me.DataGridViewTextBoxColumn321.DataPropertyName = "MUniqueLineIDTarget"
        Me.DataGridViewTextBoxColumn321.HeaderText = "MUniqueLineIDTarget"
        Me.DataGridViewTextBoxColumn321.Name = "DataGridViewTextBoxColumn321"
        Me.DataGridViewTextBoxColumn322.DataPropertyName = "MUniqueLineIDTargetVcType"
        Me.DataGridViewTextBoxColumn322.HeaderText = "MUniqueLineIDTargetVcType"
        Me.DataGridViewTextBoxColumn322.Name = "DataGridViewTextBoxColumn322"
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn323, Me.DataGridViewTextBoxColumn324, Me.DataGridViewTextBoxColumn325, Me.DataGridViewTextBoxColumn326, Me.DataGridViewTextBoxColumn327, Me.DataGridViewTextBoxColumn334, Me.DataGridViewTextBoxColumn335, Me.DataGridViewTextBoxColumn336, Me.DataGridViewTextBoxColumn337, Me.DataGridViewTextBoxColumn357, Me.DataGridViewTextBoxColumn358, Me.DataGridViewTextBoxColumn359, Me.DataGridViewTextBoxColumn360, Me.DataGridViewTextBoxColumn361, Me.DataGridViewTextBoxColumn362, Me.DataGridViewTextBoxColumn363, Me.DataGridViewTextBoxColumn364, Me.DataGridViewTextBoxColumn365, Me.DataGridViewTextBoxColumn366, Me.DataGridViewTextBoxColumn371, Me.DataGridViewTextBoxColumn372, Me.DataGridViewTextBoxColumn373, Me.DataGridViewTextBoxColumn374, Me.DataGridViewTextBoxColumn375, Me.DataGridViewTextBoxColumn376, Me.DataGridViewTextBoxColumn377, Me.DataGridViewTextBoxColumn378, Me.DataGridViewTextBoxColumn379, Me.DataGridViewTextBoxColumn380, Me.DataGridViewTextBoxColumn381, Me.DataGridViewTextBoxColumn382, Me.DataGridViewTextBoxColumn383, Me.DataGridViewTextBoxColumn384, Me.DataGridViewTextBoxColumn385, Me.DataGridViewTextBoxColumn386, Me.DataGridViewTextBoxColumn394, Me.DataGridViewTextBoxColumn395, Me.DataGridViewTextBoxColumn396, Me.DataGridViewTextBoxColumn397, Me.DataGridViewTextBoxColumn398, Me.DataGridViewTextBoxColumn399, Me.DataGridViewTextBoxColumn400, Me.DataGridViewTextBoxColumn401, Me.DataGridViewTextBoxColumn402, Me.DataGridViewTextBoxColumn403, Me.DataGridViewTextBoxColumn404, Me.DataGridViewTextBoxColumn405, Me.DataGridViewTextBoxColumn406, Me.DataGridViewTextBoxColumn407, Me.DataGridViewTextBoxColumn408, Me.DataGridViewTextBoxColumn409, Me.DataGridViewTextBoxColumn410, Me.DataGridViewTextBoxColumn411, Me.DataGridViewTextBoxColumn412, Me.DataGridViewTextBoxColumn413, Me.DataGridViewTextBoxColumn414, Me.DataGridViewTextBoxColumn415, Me.DataGridViewTextBoxColumn416, Me.DataGridViewTextBoxColumn417, Me.DataGridViewTextBoxColumn418, Me.DataGridViewTextBoxColumn419, Me.DataGridViewTextBoxColumn420, Me.DataGridViewTextBoxColumn421, Me.DataGridViewTextBoxColumn422, Me.DataGridViewTextBoxColumn423, Me.DataGridViewTextBoxColumn424, Me.DataGridViewTextBoxColumn425, Me.DataGridViewTextBoxColumn426, Me.DataGridViewTextBoxColumn427, Me.DataGridViewTextBoxColumn428, Me.DataGridViewTextBoxColumn429, Me.DataGridViewTextBoxColumn430, Me.DataGridViewTextBoxColumn431, Me.DataGridViewTextBoxColumn432, Me.DataGridViewTextBoxColumn433, Me.DataGridViewTextBoxColumn434, Me.DataGridViewTextBoxColumn435, Me.DataGridViewTextBoxColumn436, Me.DataGridViewTextBoxColumn437, Me.DataGridViewTextBoxColumn438, Me.DataGridViewTextBoxColumn439, Me.DataGridViewTextBoxColumn440, Me.DataGridViewTextBoxColumn441, Me.DataGridViewTextBoxColumn442, Me.DataGridViewTextBoxColumn443, Me.DataGridViewTextBoxColumn444, Me.DataGridViewTextBoxColumn445, Me.DataGridViewTextBoxColumn446, Me.DataGridViewTextBoxColumn447, Me.DataGridViewTextBoxColumn448, Me.DataGridViewTextBoxColumn456, Me.DataGridViewTextBoxColumn457, Me.DataGridViewTextBoxColumn458, Me.DataGridViewTextBoxColumn459, Me.DataGridViewTextBoxColumn460, Me.DataGridViewTextBoxColumn461, Me.DataGridViewTextBoxColumn462, Me.DataGridViewTextBoxColumn463, Me.DataGridViewTextBoxColumn464, Me.DataGridViewTextBoxColumn465, Me.DataGridViewTextBoxColumn466, Me.DataGridViewTextBoxColumn467, Me.DataGridViewTextBoxColumn468, Me.DataGridViewTextBoxColumn469, Me.DataGridViewTextBoxColumn470, Me.DataGridViewTextBoxColumn471, Me.DataGridViewTextBoxColumn472, Me.DataGridViewTextBoxColumn477, Me.DataGridViewTextBoxColumn478, Me.DataGridViewTextBoxColumn479, Me.DataGridViewTextBoxColumn480, Me.DataGridViewTextBoxColumn481, Me.DataGridViewTextBoxColumn482, Me.DataGridViewTextBoxColumn483, Me.DataGridViewTextBoxColumn484, Me.DataGridViewTextBoxColumn485, Me.DataGridViewTextBoxColumn486, Me.DataGridViewTextBoxColumn488, Me.DataGridViewTextBoxColumn500, Me.DataGridViewTextBoxColumn501, Me.DataGridViewTextBoxColumn502, Me.DataGridViewTextBoxColumn503, Me.DataGridViewTextBoxColumn504, Me.DataGridViewTextBoxColumn505, Me.DataGridViewTextBoxColumn506, Me.DataGridViewTextBoxColumn507, Me.DataGridViewTextBoxColumn508, Me.DataGridViewTextBoxColumn509, Me.DataGridViewTextBoxColumn510, Me.DataGridViewTextBoxColumn511, Me.DataGridViewImageColumn2, Me.DataGridViewTextBoxColumn512, Me.DataGridViewTextBoxColumn513, Me.DataGridViewTextBoxColumn514})
        Me.DataGridView1.DataSource = Me.TransactionsTBLBindingSource1
        Me.DataGridViewTextBoxColumn323.DataPropertyName = "MID"
        Me.DataGridViewTextBoxColumn323.HeaderText = "MID"
        Me.DataGridViewTextBoxColumn323.Name = "DataGridViewTextBoxColumn323"
        Me.DataGridViewTextBoxColumn324.DataPropertyName = "MVoucherName"
        Me.DataGridViewTextBoxColumn324.HeaderText = "MVoucherName"
        Me.DataGridViewTextBoxColumn324.Name = "DataGridViewTextBoxColumn324"
        Me.DataGridViewTextBoxColumn325.DataPropertyName = "MVoucherType"
        Me.DataGridViewTextBoxColumn325.HeaderText = "MVoucherType"
        Me.DataGridViewTextBoxColumn325.Name = "DataGridViewTextBoxColumn325"
        Me.DataGridViewTextBoxColumn326.DataPropertyName = "MInvNo"
        Me.DataGridViewTextBoxColumn326.HeaderText = "MInvNo"
        Me.DataGridViewTextBoxColumn326.Name = "DataGridViewTextBoxColumn326"
        Me.DataGridViewTextBoxColumn327.DataPropertyName = "MParty"
        Me.DataGridViewTextBoxColumn327.HeaderText = "MParty"
        Me.DataGridViewTextBoxColumn327.Name = "DataGridViewTextBoxColumn327"
        Me.DataGridViewTextBoxColumn334.DataPropertyName = "MTaxNo"
        Me.DataGridViewTextBoxColumn334.HeaderText = "MTaxNo"
        Me.DataGridViewTextBoxColumn334.Name = "DataGridViewTextBoxColumn334"
        Me.DataGridViewTextBoxColumn335.DataPropertyName = "MReference"
        Me.DataGridViewTextBoxColumn335.HeaderText = "MReference"
        Me.DataGridViewTextBoxColumn335.Name = "DataGridViewTextBoxColumn335"
        Me.DataGridViewTextBoxColumn336.DataPropertyName = "MDate"
        Me.DataGridViewTextBoxColumn336.HeaderText = "MDate"
        Me.DataGridViewTextBoxColumn336.Name = "DataGridViewTextBoxColumn336"
        Me.DataGridViewTextBoxColumn337.DataPropertyName = "MTime"
        Me.DataGridViewTextBoxColumn337.HeaderText = "MTime"
        Me.DataGridViewTextBoxColumn337.Name = "DataGridViewTextBoxColumn337"
        Me.DataGridViewTextBoxColumn357.DataPropertyName = "MPriceList"
        Me.DataGridViewTextBoxColumn357.HeaderText = "MPriceList"
        Me.DataGridViewTextBoxColumn357.Name = "DataGridViewTextBoxColumn357"
        Me.DataGridViewTextBoxColumn358.DataPropertyName = "MEmployee"
        Me.DataGridViewTextBoxColumn358.HeaderText = "MEmployee"
        Me.DataGridViewTextBoxColumn358.Name = "DataGridViewTextBoxColumn358"
        Me.DataGridViewTextBoxColumn359.DataPropertyName = "MMop"
        Me.DataGridViewTextBoxColumn359.HeaderText = "MMop"
        Me.DataGridViewTextBoxColumn359.Name = "DataGridViewTextBoxColumn359"
        Me.DataGridViewTextBoxColumn360.DataPropertyName = "MUser"
        Me.DataGridViewTextBoxColumn360.HeaderText = "MUser"
        Me.DataGridViewTextBoxColumn360.Name = "DataGridViewTextBoxColumn360"
        Me.DataGridViewTextBoxColumn361.DataPropertyName = "MBranch"
        Me.DataGridViewTextBoxColumn361.HeaderText = "MBranch"
        Me.DataGridViewTextBoxColumn361.Name = "DataGridViewTextBoxColumn361"
        Me.DataGridViewTextBoxColumn362.DataPropertyName = "MSlNo"
        Me.DataGridViewTextBoxColumn362.HeaderText = "MSlNo"
        Me.DataGridViewTextBoxColumn362.Name = "DataGridViewTextBoxColumn362"
        Me.DataGridViewTextBoxColumn363.DataPropertyName = "MItemName"
        Me.DataGridViewTextBoxColumn363.HeaderText = "MItemName"
        Me.DataGridViewTextBoxColumn363.Name = "DataGridViewTextBoxColumn363"
        Me.DataGridViewTextBoxColumn364.DataPropertyName = "MItemNameOthLang"
        Me.DataGridViewTextBoxColumn364.HeaderText = "MItemNameOthLang"
        Me.DataGridViewTextBoxColumn364.Name = "DataGridViewTextBoxColumn364"
        Me.DataGridViewTextBoxColumn365.DataPropertyName = "MItemCode"
        Me.DataGridViewTextBoxColumn365.HeaderText = "MItemCode"
        Me.DataGridViewTextBoxColumn365.Name = "DataGridViewTextBoxColumn365"
        Me.DataGridViewTextBoxColumn366.DataPropertyName = "MBarcode"
        Me.DataGridViewTextBoxColumn366.HeaderText = "MBarcode"
        Me.DataGridViewTextBoxColumn366.Name = "DataGridViewTextBoxColumn366"
        Me.DataGridViewTextBoxColumn371.DataPropertyName = "MModeOfItem"
        Me.DataGridViewTextBoxColumn371.HeaderText = "MModeOfItem"
        Me.DataGridViewTextBoxColumn371.Name = "DataGridViewTextBoxColumn371"
        Me.DataGridViewTextBoxColumn372.DataPropertyName = "MUnit"
        Me.DataGridViewTextBoxColumn372.HeaderText = "MUnit"
        Me.DataGridViewTextBoxColumn372.Name = "DataGridViewTextBoxColumn372"
        Me.DataGridViewTextBoxColumn373.DataPropertyName = "MCategory"
        Me.DataGridViewTextBoxColumn373.HeaderText = "MCategory"
        Me.DataGridViewTextBoxColumn373.Name = "DataGridViewTextBoxColumn373"
        Me.DataGridViewTextBoxColumn374.DataPropertyName = "MManufacturer"
        Me.DataGridViewTextBoxColumn374.HeaderText = "MManufacturer"
        Me.DataGridViewTextBoxColumn374.Name = "DataGridViewTextBoxColumn374"
        Me.DataGridViewTextBoxColumn375.DataPropertyName = "MRack"
        Me.DataGridViewTextBoxColumn375.HeaderText = "MRack"
        Me.DataGridViewTextBoxColumn375.Name = "DataGridViewTextBoxColumn375"
        Me.DataGridViewTextBoxColumn376.DataPropertyName = "MBatchCode"
        Me.DataGridViewTextBoxColumn376.HeaderText = "MBatchCode"
        Me.DataGridViewTextBoxColumn376.Name = "DataGridViewTextBoxColumn376"
        Me.DataGridViewTextBoxColumn377.DataPropertyName = "MBatchExpiry"
        Me.DataGridViewTextBoxColumn377.HeaderText = "MBatchExpiry"
        Me.DataGridViewTextBoxColumn377.Name = "DataGridViewTextBoxColumn377"
        Me.DataGridViewTextBoxColumn378.DataPropertyName = "MTaxClass"
        Me.DataGridViewTextBoxColumn378.HeaderText = "MTaxClass"
        Me.DataGridViewTextBoxColumn378.Name = "DataGridViewTextBoxColumn378"
        Me.DataGridViewTextBoxColumn379.DataPropertyName = "MTaxPer"
        Me.DataGridViewTextBoxColumn379.HeaderText = "MTaxPer"
        Me.DataGridViewTextBoxColumn379.Name = "DataGridViewTextBoxColumn379"
        Me.DataGridViewTextBoxColumn380.DataPropertyName = "MQty"
        Me.DataGridViewTextBoxColumn380.HeaderText = "MQty"
        Me.DataGridViewTextBoxColumn380.Name = "DataGridViewTextBoxColumn380"
        Me.DataGridViewTextBoxColumn381.DataPropertyName = "MQtyIN"
        Me.DataGridViewTextBoxColumn381.HeaderText = "MQtyIN"
        Me.DataGridViewTextBoxColumn381.Name = "DataGridViewTextBoxColumn381"
        Me.DataGridViewTextBoxColumn382.DataPropertyName = "MQtyOUT"
        Me.DataGridViewTextBoxColumn382.HeaderText = "MQtyOUT"
        Me.DataGridViewTextBoxColumn382.Name = "DataGridViewTextBoxColumn382"
        Me.DataGridViewTextBoxColumn383.DataPropertyName = "MRate"
        Me.DataGridViewTextBoxColumn383.HeaderText = "MRate"
        Me.DataGridViewTextBoxColumn383.Name = "DataGridViewTextBoxColumn383"
        Me.DataGridViewTextBoxColumn384.DataPropertyName = "MDiscountPercPerItem"
        Me.DataGridViewTextBoxColumn384.HeaderText = "MDiscountPercPerItem"
        Me.DataGridViewTextBoxColumn384.Name = "DataGridViewTextBoxColumn384"
        Me.DataGridViewTextBoxColumn385.DataPropertyName = "MDiscAmtPerItem"
        Me.DataGridViewTextBoxColumn385.HeaderText = "MDiscAmtPerItem"
        Me.DataGridViewTextBoxColumn385.Name = "DataGridViewTextBoxColumn385"
        Me.DataGridViewTextBoxColumn386.DataPropertyName = "MTaxableRatePerItem"
        Me.DataGridViewTextBoxColumn386.HeaderText = "MTaxableRatePerItem"
        Me.DataGridViewTextBoxColumn386.Name = "DataGridViewTextBoxColumn386"
        Me.DataGridViewTextBoxColumn394.DataPropertyName = "MTaxRatePerItem"
        Me.DataGridViewTextBoxColumn394.HeaderText = "MTaxRatePerItem"
        Me.DataGridViewTextBoxColumn394.Name = "DataGridViewTextBoxColumn394"
        Me.DataGridViewTextBoxColumn395.DataPropertyName = "MTaxableRateWithTax"
        Me.DataGridViewTextBoxColumn395.HeaderText = "MTaxableRateWithTax"
        Me.DataGridViewTextBoxColumn395.Name = "DataGridViewTextBoxColumn395"
        Me.DataGridViewTextBoxColumn396.DataPropertyName = "MSgstPer"
        Me.DataGridViewTextBoxColumn396.HeaderText = "MSgstPer"
        Me.DataGridViewTextBoxColumn396.Name = "DataGridViewTextBoxColumn396"
        Me.DataGridViewTextBoxColumn397.DataPropertyName = "MSgstAmtTotal"
        Me.DataGridViewTextBoxColumn397.HeaderText = "MSgstAmtTotal"
        Me.DataGridViewTextBoxColumn397.Name = "DataGridViewTextBoxColumn397"
        Me.DataGridViewTextBoxColumn398.DataPropertyName = "MCgstPer"
        Me.DataGridViewTextBoxColumn398.HeaderText = "MCgstPer"
        Me.DataGridViewTextBoxColumn398.Name = "DataGridViewTextBoxColumn398"
        Me.DataGridViewTextBoxColumn399.DataPropertyName = "MCgstAmtTotal"
        Me.DataGridViewTextBoxColumn399.HeaderText = "MCgstAmtTotal"
        Me.DataGridViewTextBoxColumn399.Name = "DataGridViewTextBoxColumn399"
        Me.DataGridViewTextBoxColumn400.DataPropertyName = "MIGstPer"
        Me.DataGridViewTextBoxColumn400.HeaderText = "MIGstPer"
        Me.DataGridViewTextBoxColumn400.Name = "DataGridViewTextBoxColumn400"
        Me.DataGridViewTextBoxColumn401.DataPropertyName = "MIgstAmtTotal"
        Me.DataGridViewTextBoxColumn401.HeaderText = "MIgstAmtTotal"
        Me.DataGridViewTextBoxColumn401.Name = "DataGridViewTextBoxColumn401"
        Me.DataGridViewTextBoxColumn402.DataPropertyName = "MCessPer"
        Me.DataGridViewTextBoxColumn402.HeaderText = "MCessPer"
        Me.DataGridViewTextBoxColumn402.Name = "DataGridViewTextBoxColumn402"
        Me.DataGridViewTextBoxColumn403.DataPropertyName = "MCessAmtTotal"
        Me.DataGridViewTextBoxColumn403.HeaderText = "MCessAmtTotal"
        Me.DataGridViewTextBoxColumn403.Name = "DataGridViewTextBoxColumn403"
        Me.DataGridViewTextBoxColumn404.DataPropertyName = "MGrandTotal"
        Me.DataGridViewTextBoxColumn404.HeaderText = "MGrandTotal"
        Me.DataGridViewTextBoxColumn404.Name = "DataGridViewTextBoxColumn404"
        Me.DataGridViewTextBoxColumn405.DataPropertyName = "MDiscountTotal"
        Me.DataGridViewTextBoxColumn405.HeaderText = "MDiscountTotal"
        Me.DataGridViewTextBoxColumn405.Name = "DataGridViewTextBoxColumn405"
        Me.DataGridViewTextBoxColumn406.DataPropertyName = "MTaxableTotal"
        Me.DataGridViewTextBoxColumn406.HeaderText = "MTaxableTotal"
        Me.DataGridViewTextBoxColumn406.Name = "DataGridViewTextBoxColumn406"
        Me.DataGridViewTextBoxColumn407.DataPropertyName = "MTaxTotal"
        Me.DataGridViewTextBoxColumn407.HeaderText = "MTaxTotal"
        Me.DataGridViewTextBoxColumn407.Name = "DataGridViewTextBoxColumn407"
        Me.DataGridViewTextBoxColumn408.DataPropertyName = "MNetTotal"
        Me.DataGridViewTextBoxColumn408.HeaderText = "MNetTotal"
        Me.DataGridViewTextBoxColumn408.Name = "DataGridViewTextBoxColumn408"
        Me.DataGridViewTextBoxColumn409.DataPropertyName = "MCostRate"
        Me.DataGridViewTextBoxColumn409.HeaderText = "MCostRate"
        Me.DataGridViewTextBoxColumn409.Name = "DataGridViewTextBoxColumn409"
        Me.DataGridViewTextBoxColumn410.DataPropertyName = "MSalesRate"
        Me.DataGridViewTextBoxColumn410.HeaderText = "MSalesRate"
        Me.DataGridViewTextBoxColumn410.Name = "DataGridViewTextBoxColumn410"
        Me.DataGridViewTextBoxColumn411.DataPropertyName = "MWholeSaleRate"
        Me.DataGridViewTextBoxColumn411.HeaderText = "MWholeSaleRate"
        Me.DataGridViewTextBoxColumn411.Name = "DataGridViewTextBoxColumn411"
        Me.DataGridViewTextBoxColumn412.DataPropertyName = "MMrpRate"
        Me.DataGridViewTextBoxColumn412.HeaderText = "MMrpRate"
        Me.DataGridViewTextBoxColumn412.Name = "DataGridViewTextBoxColumn412"
        Me.DataGridViewTextBoxColumn413.DataPropertyName = "MProfitPerQty"
        Me.DataGridViewTextBoxColumn413.HeaderText = "MProfitPerQty"
        Me.DataGridViewTextBoxColumn413.Name = "DataGridViewTextBoxColumn413"
        Me.DataGridViewTextBoxColumn414.DataPropertyName = "MProfitTotal"
        Me.DataGridViewTextBoxColumn414.HeaderText = "MProfitTotal"
        Me.DataGridViewTextBoxColumn414.Name = "DataGridViewTextBoxColumn414"
        Me.DataGridViewTextBoxColumn415.DataPropertyName = "MLineDescription"
        Me.DataGridViewTextBoxColumn415.HeaderText = "MLineDescription"
        Me.DataGridViewTextBoxColumn415.Name = "DataGridViewTextBoxColumn415"
        Me.DataGridViewTextBoxColumn416.DataPropertyName = "MProcessingStatus"
        Me.DataGridViewTextBoxColumn416.HeaderText = "MProcessingStatus"
        Me.DataGridViewTextBoxColumn416.Name = "DataGridViewTextBoxColumn416"
        Me.DataGridViewTextBoxColumn417.DataPropertyName = "MBatchStatus"
        Me.DataGridViewTextBoxColumn417.HeaderText = "MBatchStatus"
        Me.DataGridViewTextBoxColumn417.Name = "DataGridViewTextBoxColumn417"
        Me.DataGridViewTextBoxColumn418.DataPropertyName = "MUnitConvStatus"
        Me.DataGridViewTextBoxColumn418.HeaderText = "MUnitConvStatus"
        Me.DataGridViewTextBoxColumn418.Name = "DataGridViewTextBoxColumn418"
        Me.DataGridViewTextBoxColumn419.DataPropertyName = "MDestinationBranch"
        Me.DataGridViewTextBoxColumn419.HeaderText = "MDestinationBranch"
        Me.DataGridViewTextBoxColumn419.Name = "DataGridViewTextBoxColumn419"
        Me.DataGridViewTextBoxColumn420.DataPropertyName = "MTransactionBranch"
        Me.DataGridViewTextBoxColumn420.HeaderText = "MTransactionBranch"
        Me.DataGridViewTextBoxColumn420.Name = "DataGridViewTextBoxColumn420"
        Me.DataGridViewTextBoxColumn421.DataPropertyName = "MProcessStatus"
        Me.DataGridViewTextBoxColumn421.HeaderText = "MProcessStatus"
        Me.DataGridViewTextBoxColumn421.Name = "DataGridViewTextBoxColumn421"
        Me.DataGridViewTextBoxColumn422.DataPropertyName = "MBatchPackingDt"
        Me.DataGridViewTextBoxColumn422.HeaderText = "MBatchPackingDt"
        Me.DataGridViewTextBoxColumn422.Name = "DataGridViewTextBoxColumn422"
        Me.DataGridViewTextBoxColumn423.DataPropertyName = "MItemDescription"
        Me.DataGridViewTextBoxColumn423.HeaderText = "MItemDescription"
        Me.DataGridViewTextBoxColumn423.Name = "DataGridViewTextBoxColumn423"
        Me.DataGridViewTextBoxColumn424.DataPropertyName = "MImportingReference"
        Me.DataGridViewTextBoxColumn424.HeaderText = "MImportingReference"
        Me.DataGridViewTextBoxColumn424.Name = "DataGridViewTextBoxColumn424"
        Me.DataGridViewTextBoxColumn425.DataPropertyName = "MPartyItemReference"
        Me.DataGridViewTextBoxColumn425.HeaderText = "MPartyItemReference"
        Me.DataGridViewTextBoxColumn425.Name = "DataGridViewTextBoxColumn425"
        Me.DataGridViewTextBoxColumn426.DataPropertyName = "MWarranty"
        Me.DataGridViewTextBoxColumn426.HeaderText = "MWarranty"
        Me.DataGridViewTextBoxColumn426.Name = "DataGridViewTextBoxColumn426"
        Me.DataGridViewTextBoxColumn427.DataPropertyName = "MCountryOfOrigin"
        Me.DataGridViewTextBoxColumn427.HeaderText = "MCountryOfOrigin"
        Me.DataGridViewTextBoxColumn427.Name = "DataGridViewTextBoxColumn427"
        Me.DataGridViewTextBoxColumn428.DataPropertyName = "MCustomize1"
        Me.DataGridViewTextBoxColumn428.HeaderText = "MCustomize1"
        Me.DataGridViewTextBoxColumn428.Name = "DataGridViewTextBoxColumn428"
        Me.DataGridViewTextBoxColumn429.DataPropertyName = "MCustomize2"
        Me.DataGridViewTextBoxColumn429.HeaderText = "MCustomize2"
        Me.DataGridViewTextBoxColumn429.Name = "DataGridViewTextBoxColumn429"
        Me.DataGridViewTextBoxColumn430.DataPropertyName = "MCustomize3"
        Me.DataGridViewTextBoxColumn430.HeaderText = "MCustomize3"
        Me.DataGridViewTextBoxColumn430.Name = "DataGridViewTextBoxColumn430"
        Me.DataGridViewTextBoxColumn431.DataPropertyName = "MImportVoucher"
        Me.DataGridViewTextBoxColumn431.HeaderText = "MImportVoucher"
        Me.DataGridViewTextBoxColumn431.Name = "DataGridViewTextBoxColumn431"
        Me.DataGridViewTextBoxColumn432.DataPropertyName = "MImportVoucherNo"
        Me.DataGridViewTextBoxColumn432.HeaderText = "MImportVoucherNo"
        Me.DataGridViewTextBoxColumn432.Name = "DataGridViewTextBoxColumn432"
        Me.DataGridViewTextBoxColumn433.DataPropertyName = "MImportVoucherReference"
        Me.DataGridViewTextBoxColumn433.HeaderText = "MImportVoucherReference"
        Me.DataGridViewTextBoxColumn433.Name = "DataGridViewTextBoxColumn433"
        Me.DataGridViewTextBoxColumn434.DataPropertyName = "MImportVoucherDate"
        Me.DataGridViewTextBoxColumn434.HeaderText = "MImportVoucherDate"
        Me.DataGridViewTextBoxColumn434.Name = "DataGridViewTextBoxColumn434"
        Me.DataGridViewTextBoxColumn435.DataPropertyName = "MStkLocation"
        Me.DataGridViewTextBoxColumn435.HeaderText = "MStkLocation"
        Me.DataGridViewTextBoxColumn435.Name = "DataGridViewTextBoxColumn435"
        Me.DataGridViewTextBoxColumn436.DataPropertyName = "MProjectRef"
        Me.DataGridViewTextBoxColumn436.HeaderText = "MProjectRef"
        Me.DataGridViewTextBoxColumn436.Name = "DataGridViewTextBoxColumn436"
        Me.DataGridViewTextBoxColumn437.DataPropertyName = "MArea"
        Me.DataGridViewTextBoxColumn437.HeaderText = "MArea"
        Me.DataGridViewTextBoxColumn437.Name = "DataGridViewTextBoxColumn437"
        Me.DataGridViewTextBoxColumn438.DataPropertyName = "MTotalCost"
        Me.DataGridViewTextBoxColumn438.HeaderText = "MTotalCost"
        Me.DataGridViewTextBoxColumn438.Name = "DataGridViewTextBoxColumn438"
        Me.DataGridViewTextBoxColumn439.DataPropertyName = "MTAXCatShortNo"
        Me.DataGridViewTextBoxColumn439.HeaderText = "MTAXCatShortNo"
        Me.DataGridViewTextBoxColumn439.Name = "DataGridViewTextBoxColumn439"
        Me.DataGridViewTextBoxColumn440.DataPropertyName = "MRateExtraAddDivided"
        Me.DataGridViewTextBoxColumn440.HeaderText = "MRateExtraAddDivided"
        Me.DataGridViewTextBoxColumn440.Name = "DataGridViewTextBoxColumn440"
        Me.DataGridViewTextBoxColumn441.DataPropertyName = "MTotalLandingCost"
        Me.DataGridViewTextBoxColumn441.HeaderText = "MTotalLandingCost"
        Me.DataGridViewTextBoxColumn441.Name = "DataGridViewTextBoxColumn441"
        Me.DataGridViewTextBoxColumn442.DataPropertyName = "MLandingCostPerUnit"
        Me.DataGridViewTextBoxColumn442.HeaderText = "MLandingCostPerUnit"
        Me.DataGridViewTextBoxColumn442.Name = "DataGridViewTextBoxColumn442"
        Me.DataGridViewTextBoxColumn443.DataPropertyName = "MPartyState"
        Me.DataGridViewTextBoxColumn443.HeaderText = "MPartyState"
        Me.DataGridViewTextBoxColumn443.Name = "DataGridViewTextBoxColumn443"
        Me.DataGridViewTextBoxColumn444.DataPropertyName = "MPartyStateCode"
        Me.DataGridViewTextBoxColumn444.HeaderText = "MPartyStateCode"
        Me.DataGridViewTextBoxColumn444.Name = "DataGridViewTextBoxColumn444"
        Me.DataGridViewTextBoxColumn445.DataPropertyName = "MGSTTransactonType"
        Me.DataGridViewTextBoxColumn445.HeaderText = "MGSTTransactonType"
        Me.DataGridViewTextBoxColumn445.Name = "DataGridViewTextBoxColumn445"
        Me.DataGridViewTextBoxColumn446.DataPropertyName = "MGSTBusinessType"
        Me.DataGridViewTextBoxColumn446.HeaderText = "MGSTBusinessType"
        Me.DataGridViewTextBoxColumn446.Name = "DataGridViewTextBoxColumn446"
        Me.DataGridViewTextBoxColumn447.DataPropertyName = "MConvCurrencyNM"
        Me.DataGridViewTextBoxColumn447.HeaderText = "MConvCurrencyNM"
        Me.DataGridViewTextBoxColumn447.Name = "DataGridViewTextBoxColumn447"
        Me.DataGridViewTextBoxColumn448.DataPropertyName = "MConvCurrencyRate"
        Me.DataGridViewTextBoxColumn448.HeaderText = "MConvCurrencyRate"
        Me.DataGridViewTextBoxColumn448.Name = "DataGridViewTextBoxColumn448"
        Me.DataGridViewTextBoxColumn456.DataPropertyName = "MConvItemRate"
        Me.DataGridViewTextBoxColumn456.HeaderText = "MConvItemRate"
        Me.DataGridViewTextBoxColumn456.Name = "DataGridViewTextBoxColumn456"
        Me.DataGridViewTextBoxColumn457.DataPropertyName = "MConvPriceTotal"
        Me.DataGridViewTextBoxColumn457.HeaderText = "MConvPriceTotal"
        Me.DataGridViewTextBoxColumn457.Name = "DataGridViewTextBoxColumn457"
        Me.DataGridViewTextBoxColumn458.DataPropertyName = "MConvDiscTotal"
        Me.DataGridViewTextBoxColumn458.HeaderText = "MConvDiscTotal"
        Me.DataGridViewTextBoxColumn458.Name = "DataGridViewTextBoxColumn458"
        Me.DataGridViewTextBoxColumn459.DataPropertyName = "MConvNetPrice"
        Me.DataGridViewTextBoxColumn459.HeaderText = "MConvNetPrice"
        Me.DataGridViewTextBoxColumn459.Name = "DataGridViewTextBoxColumn459"
        Me.DataGridViewTextBoxColumn460.DataPropertyName = "MConvTaxTotal"
        Me.DataGridViewTextBoxColumn460.HeaderText = "MConvTaxTotal"
        Me.DataGridViewTextBoxColumn460.Name = "DataGridViewTextBoxColumn460"
        Me.DataGridViewTextBoxColumn461.DataPropertyName = "MConvNetTotal"
        Me.DataGridViewTextBoxColumn461.HeaderText = "MConvNetTotal"
        Me.DataGridViewTextBoxColumn461.Name = "DataGridViewTextBoxColumn461"
        Me.DataGridViewTextBoxColumn462.DataPropertyName = "MUpdRetaiPricePer"
        Me.DataGridViewTextBoxColumn462.HeaderText = "MUpdRetaiPricePer"
        Me.DataGridViewTextBoxColumn462.Name = "DataGridViewTextBoxColumn462"
        Me.DataGridViewTextBoxColumn463.DataPropertyName = "MUpdRetaiPriceAmt"
        Me.DataGridViewTextBoxColumn463.HeaderText = "MUpdRetaiPriceAmt"
        Me.DataGridViewTextBoxColumn463.Name = "DataGridViewTextBoxColumn463"
        Me.DataGridViewTextBoxColumn464.DataPropertyName = "MUpdWholesalePricePer"
        Me.DataGridViewTextBoxColumn464.HeaderText = "MUpdWholesalePricePer"
        Me.DataGridViewTextBoxColumn464.Name = "DataGridViewTextBoxColumn464"
        Me.DataGridViewTextBoxColumn465.DataPropertyName = "MUpdWholesalePriceAmt"
        Me.DataGridViewTextBoxColumn465.HeaderText = "MUpdWholesalePriceAmt"
        Me.DataGridViewTextBoxColumn465.Name = "DataGridViewTextBoxColumn465"
        Me.DataGridViewTextBoxColumn466.DataPropertyName = "MUpdMRPPer"
        Me.DataGridViewTextBoxColumn466.HeaderText = "MUpdMRPPer"
        Me.DataGridViewTextBoxColumn466.Name = "DataGridViewTextBoxColumn466"
        Me.DataGridViewTextBoxColumn467.DataPropertyName = "MUpdMRPAmt"
        Me.DataGridViewTextBoxColumn467.HeaderText = "MUpdMRPAmt"
        Me.DataGridViewTextBoxColumn467.Name = "DataGridViewTextBoxColumn467"
        Me.DataGridViewTextBoxColumn468.DataPropertyName = "MSection"
        Me.DataGridViewTextBoxColumn468.HeaderText = "MSection"
        Me.DataGridViewTextBoxColumn468.Name = "DataGridViewTextBoxColumn468"
        Me.DataGridViewTextBoxColumn469.DataPropertyName = "MServiceReminder"
        Me.DataGridViewTextBoxColumn469.HeaderText = "MServiceReminder"
        Me.DataGridViewTextBoxColumn469.Name = "DataGridViewTextBoxColumn469"
        Me.DataGridViewTextBoxColumn470.DataPropertyName = "MServiceRemindDays"
        Me.DataGridViewTextBoxColumn470.HeaderText = "MServiceRemindDays"
        Me.DataGridViewTextBoxColumn470.Name = "DataGridViewTextBoxColumn470"
        Me.DataGridViewTextBoxColumn471.DataPropertyName = "MServiceDueDate"
        Me.DataGridViewTextBoxColumn471.HeaderText = "MServiceDueDate"
        Me.DataGridViewTextBoxColumn471.Name = "DataGridViewTextBoxColumn471"
        Me.DataGridViewTextBoxColumn472.DataPropertyName = "MDueTittle"
        Me.DataGridViewTextBoxColumn472.HeaderText = "MDueTittle"
        Me.DataGridViewTextBoxColumn472.Name = "DataGridViewTextBoxColumn472"
        Me.DataGridViewTextBoxColumn477.DataPropertyName = "MNonTaxableValue"
        Me.DataGridViewTextBoxColumn477.HeaderText = "MNonTaxableValue"
        Me.DataGridViewTextBoxColumn477.Name = "DataGridViewTextBoxColumn477"
        Me.DataGridViewTextBoxColumn478.DataPropertyName = "MOrderType"
        Me.DataGridViewTextBoxColumn478.HeaderText = "MOrderType"
        Me.DataGridViewTextBoxColumn478.Name = "DataGridViewTextBoxColumn478"
        Me.DataGridViewTextBoxColumn479.DataPropertyName = "MSOrderRef"
        Me.DataGridViewTextBoxColumn479.HeaderText = "MSOrderRef"
        Me.DataGridViewTextBoxColumn479.Name = "DataGridViewTextBoxColumn479"
        Me.DataGridViewTextBoxColumn480.DataPropertyName = "MProfitPer"
        Me.DataGridViewTextBoxColumn480.HeaderText = "MProfitPer"
        Me.DataGridViewTextBoxColumn480.Name = "DataGridViewTextBoxColumn480"
        Me.DataGridViewTextBoxColumn481.DataPropertyName = "MFreeQty"
        Me.DataGridViewTextBoxColumn481.HeaderText = "MFreeQty"
        Me.DataGridViewTextBoxColumn481.Name = "DataGridViewTextBoxColumn481"
        Me.DataGridViewTextBoxColumn482.DataPropertyName = "MFreeAmt"
        Me.DataGridViewTextBoxColumn482.HeaderText = "MFreeAmt"
        Me.DataGridViewTextBoxColumn482.Name = "DataGridViewTextBoxColumn482"
        Me.DataGridViewTextBoxColumn483.DataPropertyName = "MFreePandL"
        Me.DataGridViewTextBoxColumn483.HeaderText = "MFreePandL"
        Me.DataGridViewTextBoxColumn483.Name = "DataGridViewTextBoxColumn483"
        Me.DataGridViewTextBoxColumn484.DataPropertyName = "MCountedQty"
        Me.DataGridViewTextBoxColumn484.HeaderText = "MCountedQty"
        Me.DataGridViewTextBoxColumn484.Name = "DataGridViewTextBoxColumn484"
        Me.DataGridViewTextBoxColumn485.DataPropertyName = "MNetCosting"
        Me.DataGridViewTextBoxColumn485.HeaderText = "MNetCosting"
        Me.DataGridViewTextBoxColumn485.Name = "DataGridViewTextBoxColumn485"
        Me.DataGridViewTextBoxColumn486.DataPropertyName = "MCoxtPlusTax"
        Me.DataGridViewTextBoxColumn486.HeaderText = "MCoxtPlusTax"
        Me.DataGridViewTextBoxColumn486.Name = "DataGridViewTextBoxColumn486"
        Me.DataGridViewTextBoxColumn488.DataPropertyName = "MOrderID"
        Me.DataGridViewTextBoxColumn488.HeaderText = "MOrderID"
        Me.DataGridViewTextBoxColumn488.Name = "DataGridViewTextBoxColumn488"
        Me.DataGridViewTextBoxColumn500.DataPropertyName = "MPrint"
        Me.DataGridViewTextBoxColumn500.HeaderText = "MPrint"
        Me.DataGridViewTextBoxColumn500.Name = "DataGridViewTextBoxColumn500"
        Me.DataGridViewTextBoxColumn501.DataPropertyName = "MKOTPass"
        Me.DataGridViewTextBoxColumn501.HeaderText = "MKOTPass"
        Me.DataGridViewTextBoxColumn501.Name = "DataGridViewTextBoxColumn501"
        Me.DataGridViewTextBoxColumn502.DataPropertyName = "MRebatePer"
        Me.DataGridViewTextBoxColumn502.HeaderText = "MRebatePer"
        Me.DataGridViewTextBoxColumn502.Name = "DataGridViewTextBoxColumn502"
        Me.DataGridViewTextBoxColumn503.DataPropertyName = "MRebateAmt"
        Me.DataGridViewTextBoxColumn503.HeaderText = "MRebateAmt"
        Me.DataGridViewTextBoxColumn503.Name = "DataGridViewTextBoxColumn503"
        Me.DataGridViewTextBoxColumn504.DataPropertyName = "MRebateSupplier"
        Me.DataGridViewTextBoxColumn504.HeaderText = "MRebateSupplier"
        Me.DataGridViewTextBoxColumn504.Name = "DataGridViewTextBoxColumn504"
        Me.DataGridViewTextBoxColumn505.DataPropertyName = "MLastCost"
        Me.DataGridViewTextBoxColumn505.HeaderText = "MLastCost"
        Me.DataGridViewTextBoxColumn505.Name = "DataGridViewTextBoxColumn505"
        Me.DataGridViewTextBoxColumn506.DataPropertyName = "MLastCostTotal"
        Me.DataGridViewTextBoxColumn506.HeaderText = "MLastCostTotal"
        Me.DataGridViewTextBoxColumn506.Name = "DataGridViewTextBoxColumn506"
        Me.DataGridViewTextBoxColumn507.DataPropertyName = "MAverageCost"
        Me.DataGridViewTextBoxColumn507.HeaderText = "MAverageCost"
        Me.DataGridViewTextBoxColumn507.Name = "DataGridViewTextBoxColumn507"
        Me.DataGridViewTextBoxColumn508.DataPropertyName = "MAverageCostTotal"
        Me.DataGridViewTextBoxColumn508.HeaderText = "MAverageCostTotal"
        Me.DataGridViewTextBoxColumn508.Name = "DataGridViewTextBoxColumn508"
        Me.DataGridViewTextBoxColumn509.DataPropertyName = "MlandingCost"
        Me.DataGridViewTextBoxColumn509.HeaderText = "MlandingCost"
        Me.DataGridViewTextBoxColumn509.Name = "DataGridViewTextBoxColumn509"
        Me.DataGridViewTextBoxColumn510.DataPropertyName = "MlandingCostTotal"
        Me.DataGridViewTextBoxColumn510.HeaderText = "MlandingCostTotal"
        Me.DataGridViewTextBoxColumn510.Name = "DataGridViewTextBoxColumn510"
        Me.DataGridViewTextBoxColumn511.DataPropertyName = "MImageURL"
        Me.DataGridViewTextBoxColumn511.HeaderText = "MImageURL"
        Me.DataGridViewTextBoxColumn511.Name = "DataGridViewTextBoxColumn511"
        Me.DataGridViewImageColumn2.DataPropertyName = "MImage"
        Me.DataGridViewImageColumn2.HeaderText = "MImage"
        Me.DataGridViewImageColumn2.Name = "DataGridViewImageColumn2"
        Me.DataGridViewTextBoxColumn512.DataPropertyName = "MUniqueLineIDVoucher"
        Me.DataGridViewTextBoxColumn512.HeaderText = "MUniqueLineIDVoucher"
        Me.DataGridViewTextBoxColumn512.Name = "DataGridViewTextBoxColumn512"
        Me.DataGridViewTextBoxColumn513.DataPropertyName = "MUniqueLineIDTarget"
        Me.DataGridViewTextBoxColumn513.HeaderText = "MUniqueLineIDTarget"
        Me.DataGridViewTextBoxColumn513.Name = "DataGridViewTextBoxColumn513"
        Me.DataGridViewTextBoxColumn514.DataPropertyName = "MUniqueLineIDTargetVcType"
        Me.DataGridViewTextBoxColumn514.HeaderText = "MUniqueLineIDTargetVcType"
        Me.DataGridViewTextBoxColumn514.Name = "DataGridViewTextBoxColumn514"
        '
        'VoucherSettingTBLDataGridView
        '
        Me.VoucherSettingTBLDataGridView.AllowUserToAddRows = False
        Me.VoucherSettingTBLDataGridView.AutoGenerateColumns = False
        Me.VoucherSettingTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VoucherSettingTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn515, Me.DataGridViewTextBoxColumn516, Me.DataGridViewTextBoxColumn517, Me.DataGridViewTextBoxColumn518, Me.DataGridViewTextBoxColumn519, Me.DataGridViewTextBoxColumn520, Me.DataGridViewTextBoxColumn521, Me.DataGridViewTextBoxColumn522, Me.DataGridViewTextBoxColumn523, Me.DataGridViewTextBoxColumn524, Me.DataGridViewTextBoxColumn525, Me.DataGridViewTextBoxColumn526, Me.DataGridViewTextBoxColumn527, Me.DataGridViewTextBoxColumn528, Me.DataGridViewTextBoxColumn529, Me.DataGridViewTextBoxColumn530, Me.DataGridViewTextBoxColumn531, Me.DataGridViewTextBoxColumn532, Me.DataGridViewTextBoxColumn533, Me.DataGridViewTextBoxColumn534, Me.DataGridViewTextBoxColumn535, Me.DataGridViewTextBoxColumn536, Me.DataGridViewTextBoxColumn537, Me.DataGridViewTextBoxColumn538, Me.DataGridViewTextBoxColumn539, Me.DataGridViewTextBoxColumn540, Me.DataGridViewTextBoxColumn541, Me.DataGridViewTextBoxColumn542, Me.DataGridViewTextBoxColumn543, Me.DataGridViewTextBoxColumn544, Me.DataGridViewTextBoxColumn545, Me.DataGridViewTextBoxColumn546, Me.DataGridViewTextBoxColumn547, Me.DataGridViewTextBoxColumn548, Me.DataGridViewTextBoxColumn549, Me.DataGridViewTextBoxColumn550, Me.DataGridViewTextBoxColumn551, Me.DataGridViewTextBoxColumn552, Me.DataGridViewTextBoxColumn554, Me.DataGridViewTextBoxColumn555, Me.DataGridViewTextBoxColumn556, Me.DataGridViewTextBoxColumn557, Me.DataGridViewTextBoxColumn558, Me.DataGridViewTextBoxColumn559, Me.DataGridViewTextBoxColumn560, Me.DataGridViewTextBoxColumn561, Me.DataGridViewTextBoxColumn562, Me.DataGridViewTextBoxColumn563, Me.DataGridViewTextBoxColumn564, Me.DataGridViewTextBoxColumn565, Me.DataGridViewTextBoxColumn566, Me.DataGridViewTextBoxColumn567, Me.DataGridViewTextBoxColumn568, Me.DataGridViewTextBoxColumn569, Me.DataGridViewTextBoxColumn570, Me.DataGridViewTextBoxColumn571, Me.DataGridViewTextBoxColumn572, Me.DataGridViewTextBoxColumn573, Me.DataGridViewTextBoxColumn574, Me.DataGridViewTextBoxColumn575, Me.DataGridViewTextBoxColumn576, Me.DataGridViewTextBoxColumn577, Me.DataGridViewTextBoxColumn578, Me.DataGridViewTextBoxColumn579, Me.DataGridViewTextBoxColumn580, Me.DataGridViewTextBoxColumn581, Me.DataGridViewTextBoxColumn582, Me.DataGridViewTextBoxColumn583, Me.DataGridViewTextBoxColumn584, Me.DataGridViewTextBoxColumn585, Me.DataGridViewTextBoxColumn586, Me.DataGridViewTextBoxColumn587, Me.DataGridViewTextBoxColumn588, Me.DataGridViewTextBoxColumn589, Me.DataGridViewTextBoxColumn590, Me.DataGridViewTextBoxColumn591, Me.DataGridViewTextBoxColumn592, Me.DataGridViewTextBoxColumn593, Me.DataGridViewTextBoxColumn594, Me.DataGridViewTextBoxColumn595, Me.DataGridViewTextBoxColumn596, Me.DataGridViewTextBoxColumn553, Me.DataGridViewTextBoxColumn597, Me.DataGridViewTextBoxColumn598, Me.DataGridViewTextBoxColumn599, Me.DataGridViewTextBoxColumn600, Me.DataGridViewTextBoxColumn601, Me.DataGridViewTextBoxColumn602, Me.DataGridViewTextBoxColumn603, Me.DataGridViewTextBoxColumn604, Me.DataGridViewTextBoxColumn605, Me.DataGridViewTextBoxColumn606, Me.DataGridViewTextBoxColumn607, Me.DataGridViewTextBoxColumn608, Me.DataGridViewTextBoxColumn609, Me.DataGridViewImageColumn500, Me.DataGridViewTextBoxColumn610, Me.DataGridViewTextBoxColumn611, Me.DataGridViewTextBoxColumn612, Me.DataGridViewTextBoxColumn613, Me.DataGridViewTextBoxColumn614, Me.DataGridViewTextBoxColumn615, Me.DataGridViewTextBoxColumn616, Me.DataGridViewTextBoxColumn617, Me.DataGridViewTextBoxColumn618, Me.DataGridViewTextBoxColumn619, Me.DataGridViewTextBoxColumn620, Me.DataGridViewTextBoxColumn621, Me.DataGridViewTextBoxColumn622, Me.DataGridViewTextBoxColumn623, Me.DataGridViewTextBoxColumn624, Me.DataGridViewTextBoxColumn625, Me.DataGridViewTextBoxColumn626, Me.DataGridViewTextBoxColumn627, Me.DataGridViewTextBoxColumn628, Me.DataGridViewTextBoxColumn629, Me.DataGridViewTextBoxColumn630, Me.DataGridViewTextBoxColumn631, Me.DataGridViewTextBoxColumn632})
        Me.VoucherSettingTBLDataGridView.DataSource = Me.VoucherSettingTBLBindingSource
        Me.DataGridViewTextBoxColumn515.DataPropertyName = "VcSetID"
        Me.DataGridViewTextBoxColumn515.HeaderText = "VcSetID"
        Me.DataGridViewTextBoxColumn515.Name = "DataGridViewTextBoxColumn515"
        Me.DataGridViewTextBoxColumn516.DataPropertyName = "VoucherType"
        Me.DataGridViewTextBoxColumn516.HeaderText = "VoucherType"
        Me.DataGridViewTextBoxColumn516.Name = "DataGridViewTextBoxColumn516"
        Me.DataGridViewTextBoxColumn517.DataPropertyName = "VoucherName"
        Me.DataGridViewTextBoxColumn517.HeaderText = "VoucherName"
        Me.DataGridViewTextBoxColumn517.Name = "DataGridViewTextBoxColumn517"
        Me.DataGridViewTextBoxColumn518.DataPropertyName = "WSno"
        Me.DataGridViewTextBoxColumn518.HeaderText = "WSno"
        Me.DataGridViewTextBoxColumn518.Name = "DataGridViewTextBoxColumn518"
        Me.DataGridViewTextBoxColumn519.DataPropertyName = "WItem"
        Me.DataGridViewTextBoxColumn519.HeaderText = "WItem"
        Me.DataGridViewTextBoxColumn519.Name = "DataGridViewTextBoxColumn519"
        Me.DataGridViewTextBoxColumn520.DataPropertyName = "WDefLang"
        Me.DataGridViewTextBoxColumn520.HeaderText = "WDefLang"
        Me.DataGridViewTextBoxColumn520.Name = "DataGridViewTextBoxColumn520"
        Me.DataGridViewTextBoxColumn521.DataPropertyName = "WItemCode"
        Me.DataGridViewTextBoxColumn521.HeaderText = "WItemCode"
        Me.DataGridViewTextBoxColumn521.Name = "DataGridViewTextBoxColumn521"
        Me.DataGridViewTextBoxColumn522.DataPropertyName = "WBarCode"
        Me.DataGridViewTextBoxColumn522.HeaderText = "WBarCode"
        Me.DataGridViewTextBoxColumn522.Name = "DataGridViewTextBoxColumn522"
        Me.DataGridViewTextBoxColumn523.DataPropertyName = "WMode"
        Me.DataGridViewTextBoxColumn523.HeaderText = "WMode"
        Me.DataGridViewTextBoxColumn523.Name = "DataGridViewTextBoxColumn523"
        Me.DataGridViewTextBoxColumn524.DataPropertyName = "WUnit"
        Me.DataGridViewTextBoxColumn524.HeaderText = "WUnit"
        Me.DataGridViewTextBoxColumn524.Name = "DataGridViewTextBoxColumn524"
        Me.DataGridViewTextBoxColumn525.DataPropertyName = "WCategory"
        Me.DataGridViewTextBoxColumn525.HeaderText = "WCategory"
        Me.DataGridViewTextBoxColumn525.Name = "DataGridViewTextBoxColumn525"
        Me.DataGridViewTextBoxColumn526.DataPropertyName = "WManufacurer"
        Me.DataGridViewTextBoxColumn526.HeaderText = "WManufacurer"
        Me.DataGridViewTextBoxColumn526.Name = "DataGridViewTextBoxColumn526"
        Me.DataGridViewTextBoxColumn527.DataPropertyName = "WRack"
        Me.DataGridViewTextBoxColumn527.HeaderText = "WRack"
        Me.DataGridViewTextBoxColumn527.Name = "DataGridViewTextBoxColumn527"
        Me.DataGridViewTextBoxColumn528.DataPropertyName = "WBatchCode"
        Me.DataGridViewTextBoxColumn528.HeaderText = "WBatchCode"
        Me.DataGridViewTextBoxColumn528.Name = "DataGridViewTextBoxColumn528"
        Me.DataGridViewTextBoxColumn529.DataPropertyName = "WExpDate"
        Me.DataGridViewTextBoxColumn529.HeaderText = "WExpDate"
        Me.DataGridViewTextBoxColumn529.Name = "DataGridViewTextBoxColumn529"
        Me.DataGridViewTextBoxColumn530.DataPropertyName = "WTaxClass"
        Me.DataGridViewTextBoxColumn530.HeaderText = "WTaxClass"
        Me.DataGridViewTextBoxColumn530.Name = "DataGridViewTextBoxColumn530"
        Me.DataGridViewTextBoxColumn531.DataPropertyName = "WTaxPer"
        Me.DataGridViewTextBoxColumn531.HeaderText = "WTaxPer"
        Me.DataGridViewTextBoxColumn531.Name = "DataGridViewTextBoxColumn531"
        Me.DataGridViewTextBoxColumn532.DataPropertyName = "WQty"
        Me.DataGridViewTextBoxColumn532.HeaderText = "WQty"
        Me.DataGridViewTextBoxColumn532.Name = "DataGridViewTextBoxColumn532"
        Me.DataGridViewTextBoxColumn533.DataPropertyName = "WRate"
        Me.DataGridViewTextBoxColumn533.HeaderText = "WRate"
        Me.DataGridViewTextBoxColumn533.Name = "DataGridViewTextBoxColumn533"
        Me.DataGridViewTextBoxColumn534.DataPropertyName = "WDiscPerPerQty"
        Me.DataGridViewTextBoxColumn534.HeaderText = "WDiscPerPerQty"
        Me.DataGridViewTextBoxColumn534.Name = "DataGridViewTextBoxColumn534"
        Me.DataGridViewTextBoxColumn535.DataPropertyName = "WDiscAmtPerQty"
        Me.DataGridViewTextBoxColumn535.HeaderText = "WDiscAmtPerQty"
        Me.DataGridViewTextBoxColumn535.Name = "DataGridViewTextBoxColumn535"
        Me.DataGridViewTextBoxColumn536.DataPropertyName = "WTaxablePerQty"
        Me.DataGridViewTextBoxColumn536.HeaderText = "WTaxablePerQty"
        Me.DataGridViewTextBoxColumn536.Name = "DataGridViewTextBoxColumn536"
        Me.DataGridViewTextBoxColumn537.DataPropertyName = "WTaxPerQty"
        Me.DataGridViewTextBoxColumn537.HeaderText = "WTaxPerQty"
        Me.DataGridViewTextBoxColumn537.Name = "DataGridViewTextBoxColumn537"
        Me.DataGridViewTextBoxColumn538.DataPropertyName = "WWithTaxPerQty"
        Me.DataGridViewTextBoxColumn538.HeaderText = "WWithTaxPerQty"
        Me.DataGridViewTextBoxColumn538.Name = "DataGridViewTextBoxColumn538"
        Me.DataGridViewTextBoxColumn539.DataPropertyName = "WSGSTPer"
        Me.DataGridViewTextBoxColumn539.HeaderText = "WSGSTPer"
        Me.DataGridViewTextBoxColumn539.Name = "DataGridViewTextBoxColumn539"
        Me.DataGridViewTextBoxColumn540.DataPropertyName = "WSGSTAmt"
        Me.DataGridViewTextBoxColumn540.HeaderText = "WSGSTAmt"
        Me.DataGridViewTextBoxColumn540.Name = "DataGridViewTextBoxColumn540"
        Me.DataGridViewTextBoxColumn541.DataPropertyName = "WCGSTPer"
        Me.DataGridViewTextBoxColumn541.HeaderText = "WCGSTPer"
        Me.DataGridViewTextBoxColumn541.Name = "DataGridViewTextBoxColumn541"
        Me.DataGridViewTextBoxColumn542.DataPropertyName = "WCGSTAmt"
        Me.DataGridViewTextBoxColumn542.HeaderText = "WCGSTAmt"
        Me.DataGridViewTextBoxColumn542.Name = "DataGridViewTextBoxColumn542"
        Me.DataGridViewTextBoxColumn543.DataPropertyName = "WIGSTPer"
        Me.DataGridViewTextBoxColumn543.HeaderText = "WIGSTPer"
        Me.DataGridViewTextBoxColumn543.Name = "DataGridViewTextBoxColumn543"
        Me.DataGridViewTextBoxColumn544.DataPropertyName = "WIGSTAmt"
        Me.DataGridViewTextBoxColumn544.HeaderText = "WIGSTAmt"
        Me.DataGridViewTextBoxColumn544.Name = "DataGridViewTextBoxColumn544"
        Me.DataGridViewTextBoxColumn545.DataPropertyName = "WCESSPer"
        Me.DataGridViewTextBoxColumn545.HeaderText = "WCESSPer"
        Me.DataGridViewTextBoxColumn545.Name = "DataGridViewTextBoxColumn545"
        Me.DataGridViewTextBoxColumn546.DataPropertyName = "WCESSAmt"
        Me.DataGridViewTextBoxColumn546.HeaderText = "WCESSAmt"
        Me.DataGridViewTextBoxColumn546.Name = "DataGridViewTextBoxColumn546"
        Me.DataGridViewTextBoxColumn547.DataPropertyName = "WGrandTotal"
        Me.DataGridViewTextBoxColumn547.HeaderText = "WGrandTotal"
        Me.DataGridViewTextBoxColumn547.Name = "DataGridViewTextBoxColumn547"
        Me.DataGridViewTextBoxColumn548.DataPropertyName = "WDiscTotal"
        Me.DataGridViewTextBoxColumn548.HeaderText = "WDiscTotal"
        Me.DataGridViewTextBoxColumn548.Name = "DataGridViewTextBoxColumn548"
        Me.DataGridViewTextBoxColumn549.DataPropertyName = "WTaxableTotal"
        Me.DataGridViewTextBoxColumn549.HeaderText = "WTaxableTotal"
        Me.DataGridViewTextBoxColumn549.Name = "DataGridViewTextBoxColumn549"
        Me.DataGridViewTextBoxColumn550.DataPropertyName = "WTaxTotal"
        Me.DataGridViewTextBoxColumn550.HeaderText = "WTaxTotal"
        Me.DataGridViewTextBoxColumn550.Name = "DataGridViewTextBoxColumn550"
        Me.DataGridViewTextBoxColumn551.DataPropertyName = "WNetAmt"
        Me.DataGridViewTextBoxColumn551.HeaderText = "WNetAmt"
        Me.DataGridViewTextBoxColumn551.Name = "DataGridViewTextBoxColumn551"
        Me.DataGridViewTextBoxColumn552.DataPropertyName = "HoldTransaction"
        Me.DataGridViewTextBoxColumn552.HeaderText = "HoldTransaction"
        Me.DataGridViewTextBoxColumn552.Name = "DataGridViewTextBoxColumn552"
        Me.DataGridViewTextBoxColumn553.DataPropertyName = "PrintMode"
        Me.DataGridViewTextBoxColumn553.HeaderText = "PrintMode"
        Me.DataGridViewTextBoxColumn553.Name = "DataGridViewTextBoxColumn553"
        Me.DataGridViewTextBoxColumn554.DataPropertyName = "RestrictRePrint"
        Me.DataGridViewTextBoxColumn554.HeaderText = "RestrictRePrint"
        Me.DataGridViewTextBoxColumn554.Name = "DataGridViewTextBoxColumn554"
        Me.DataGridViewTextBoxColumn555.DataPropertyName = "BillDiscount"
        Me.DataGridViewTextBoxColumn555.HeaderText = "BillDiscount"
        Me.DataGridViewTextBoxColumn555.Name = "DataGridViewTextBoxColumn555"
        Me.DataGridViewTextBoxColumn556.DataPropertyName = "ItemDiscountPer"
        Me.DataGridViewTextBoxColumn556.HeaderText = "ItemDiscountPer"
        Me.DataGridViewTextBoxColumn556.Name = "DataGridViewTextBoxColumn556"
        Me.DataGridViewTextBoxColumn557.DataPropertyName = "ItemDiscountAmt"
        Me.DataGridViewTextBoxColumn557.HeaderText = "ItemDiscountAmt"
        Me.DataGridViewTextBoxColumn557.Name = "DataGridViewTextBoxColumn557"
        Me.DataGridViewTextBoxColumn558.DataPropertyName = "ZeroValueVoucherProcess"
        Me.DataGridViewTextBoxColumn558.HeaderText = "ZeroValueVoucherProcess"
        Me.DataGridViewTextBoxColumn558.Name = "DataGridViewTextBoxColumn558"
        Me.DataGridViewTextBoxColumn559.DataPropertyName = "ChaingeVCDateAndTime"
        Me.DataGridViewTextBoxColumn559.HeaderText = "ChaingeVCDateAndTime"
        Me.DataGridViewTextBoxColumn559.Name = "DataGridViewTextBoxColumn559"
        Me.DataGridViewTextBoxColumn560.DataPropertyName = "Costing"
        Me.DataGridViewTextBoxColumn560.HeaderText = "Costing"
        Me.DataGridViewTextBoxColumn560.Name = "DataGridViewTextBoxColumn560"
        Me.DataGridViewTextBoxColumn561.DataPropertyName = "SMSAction"
        Me.DataGridViewTextBoxColumn561.HeaderText = "SMSAction"
        Me.DataGridViewTextBoxColumn561.Name = "DataGridViewTextBoxColumn561"
        Me.DataGridViewTextBoxColumn562.DataPropertyName = "SMSText"
        Me.DataGridViewTextBoxColumn562.HeaderText = "SMSText"
        Me.DataGridViewTextBoxColumn562.Name = "DataGridViewTextBoxColumn562"
        Me.DataGridViewTextBoxColumn563.DataPropertyName = "PartySelection"
        Me.DataGridViewTextBoxColumn563.HeaderText = "PartySelection"
        Me.DataGridViewTextBoxColumn563.Name = "DataGridViewTextBoxColumn563"
        Me.DataGridViewTextBoxColumn564.DataPropertyName = "DefaultItemSearchMode"
        Me.DataGridViewTextBoxColumn564.HeaderText = "DefaultItemSearchMode"
        Me.DataGridViewTextBoxColumn564.Name = "DataGridViewTextBoxColumn564"
        Me.DataGridViewTextBoxColumn565.DataPropertyName = "EditRate"
        Me.DataGridViewTextBoxColumn565.HeaderText = "EditRate"
        Me.DataGridViewTextBoxColumn565.Name = "DataGridViewTextBoxColumn565"
        Me.DataGridViewTextBoxColumn566.DataPropertyName = "ZeroValueItemEntry"
        Me.DataGridViewTextBoxColumn566.HeaderText = "ZeroValueItemEntry"
        Me.DataGridViewTextBoxColumn566.Name = "DataGridViewTextBoxColumn566"
        Me.DataGridViewTextBoxColumn567.DataPropertyName = "NegativeStockProcess"
        Me.DataGridViewTextBoxColumn567.HeaderText = "NegativeStockProcess"
        Me.DataGridViewTextBoxColumn567.Name = "DataGridViewTextBoxColumn567"
        Me.DataGridViewTextBoxColumn568.DataPropertyName = "DefaultPrintTemplate"
        Me.DataGridViewTextBoxColumn568.HeaderText = "DefaultPrintTemplate"
        Me.DataGridViewTextBoxColumn568.Name = "DataGridViewTextBoxColumn568"
        Me.DataGridViewTextBoxColumn569.DataPropertyName = "VoucherHead"
        Me.DataGridViewTextBoxColumn569.HeaderText = "VoucherHead"
        Me.DataGridViewTextBoxColumn569.Name = "DataGridViewTextBoxColumn569"
        Me.DataGridViewTextBoxColumn570.DataPropertyName = "VCToHead"
        Me.DataGridViewTextBoxColumn570.HeaderText = "VCToHead"
        Me.DataGridViewTextBoxColumn570.Name = "DataGridViewTextBoxColumn570"
        Me.DataGridViewTextBoxColumn571.DataPropertyName = "VCNoHead"
        Me.DataGridViewTextBoxColumn571.HeaderText = "VCNoHead"
        Me.DataGridViewTextBoxColumn571.Name = "DataGridViewTextBoxColumn571"
        Me.DataGridViewTextBoxColumn572.DataPropertyName = "Prefix"
        Me.DataGridViewTextBoxColumn572.HeaderText = "Prefix"
        Me.DataGridViewTextBoxColumn572.Name = "DataGridViewTextBoxColumn572"
        Me.DataGridViewTextBoxColumn573.DataPropertyName = "Suffix"
        Me.DataGridViewTextBoxColumn573.HeaderText = "Suffix"
        Me.DataGridViewTextBoxColumn573.Name = "DataGridViewTextBoxColumn573"
        Me.DataGridViewTextBoxColumn574.DataPropertyName = "DefPriceList"
        Me.DataGridViewTextBoxColumn574.HeaderText = "DefPriceList"
        Me.DataGridViewTextBoxColumn574.Name = "DataGridViewTextBoxColumn574"
        Me.DataGridViewTextBoxColumn575.DataPropertyName = "DefEmployee"
        Me.DataGridViewTextBoxColumn575.HeaderText = "DefEmployee"
        Me.DataGridViewTextBoxColumn575.Name = "DataGridViewTextBoxColumn575"
        Me.DataGridViewTextBoxColumn576.DataPropertyName = "DefMOP"
        Me.DataGridViewTextBoxColumn576.HeaderText = "DefMOP"
        Me.DataGridViewTextBoxColumn576.Name = "DataGridViewTextBoxColumn576"
        Me.DataGridViewTextBoxColumn577.DataPropertyName = "WSearchItemName"
        Me.DataGridViewTextBoxColumn577.HeaderText = "WSearchItemName"
        Me.DataGridViewTextBoxColumn577.Name = "DataGridViewTextBoxColumn577"
        Me.DataGridViewTextBoxColumn578.DataPropertyName = "WSearchDefLang"
        Me.DataGridViewTextBoxColumn578.HeaderText = "WSearchDefLang"
        Me.DataGridViewTextBoxColumn578.Name = "DataGridViewTextBoxColumn578"
        Me.DataGridViewTextBoxColumn579.DataPropertyName = "WSearchItemCode"
        Me.DataGridViewTextBoxColumn579.HeaderText = "WSearchItemCode"
        Me.DataGridViewTextBoxColumn579.Name = "DataGridViewTextBoxColumn579"
        Me.DataGridViewTextBoxColumn580.DataPropertyName = "WSearchBarcode"
        Me.DataGridViewTextBoxColumn580.HeaderText = "WSearchBarcode"
        Me.DataGridViewTextBoxColumn580.Name = "DataGridViewTextBoxColumn580"
        Me.DataGridViewTextBoxColumn581.DataPropertyName = "WSearchCost"
        Me.DataGridViewTextBoxColumn581.HeaderText = "WSearchCost"
        Me.DataGridViewTextBoxColumn581.Name = "DataGridViewTextBoxColumn581"
        Me.DataGridViewTextBoxColumn582.DataPropertyName = "WSearchRetail"
        Me.DataGridViewTextBoxColumn582.HeaderText = "WSearchRetail"
        Me.DataGridViewTextBoxColumn582.Name = "DataGridViewTextBoxColumn582"
        Me.DataGridViewTextBoxColumn583.DataPropertyName = "WSearchWholeSale"
        Me.DataGridViewTextBoxColumn583.HeaderText = "WSearchWholeSale"
        Me.DataGridViewTextBoxColumn583.Name = "DataGridViewTextBoxColumn583"
        Me.DataGridViewTextBoxColumn584.DataPropertyName = "WSearchMRP"
        Me.DataGridViewTextBoxColumn584.HeaderText = "WSearchMRP"
        Me.DataGridViewTextBoxColumn584.Name = "DataGridViewTextBoxColumn584"
        Me.DataGridViewTextBoxColumn585.DataPropertyName = "VoucherBranch"
        Me.DataGridViewTextBoxColumn585.HeaderText = "VoucherBranch"
        Me.DataGridViewTextBoxColumn585.Name = "DataGridViewTextBoxColumn585"
        Me.DataGridViewTextBoxColumn586.DataPropertyName = "LastINVNo"
        Me.DataGridViewTextBoxColumn586.HeaderText = "LastINVNo"
        Me.DataGridViewTextBoxColumn586.Name = "DataGridViewTextBoxColumn586"
        Me.DataGridViewTextBoxColumn587.DataPropertyName = "TandC"
        Me.DataGridViewTextBoxColumn587.HeaderText = "TandC"
        Me.DataGridViewTextBoxColumn587.Name = "DataGridViewTextBoxColumn587"
        Me.DataGridViewTextBoxColumn588.DataPropertyName = "LastVcNoB"
        Me.DataGridViewTextBoxColumn588.HeaderText = "LastVcNoB"
        Me.DataGridViewTextBoxColumn588.Name = "DataGridViewTextBoxColumn588"
        Me.DataGridViewTextBoxColumn589.DataPropertyName = "TaxCalcMode"
        Me.DataGridViewTextBoxColumn589.HeaderText = "TaxCalcMode"
        Me.DataGridViewTextBoxColumn589.Name = "DataGridViewTextBoxColumn589"
        Me.DataGridViewTextBoxColumn590.DataPropertyName = "WItemDescription"
        Me.DataGridViewTextBoxColumn590.HeaderText = "WItemDescription"
        Me.DataGridViewTextBoxColumn590.Name = "DataGridViewTextBoxColumn590"
        Me.DataGridViewTextBoxColumn591.DataPropertyName = "WImportingReference"
        Me.DataGridViewTextBoxColumn591.HeaderText = "WImportingReference"
        Me.DataGridViewTextBoxColumn591.Name = "DataGridViewTextBoxColumn591"
        Me.DataGridViewTextBoxColumn592.DataPropertyName = "WPartyItemReference"
        Me.DataGridViewTextBoxColumn592.HeaderText = "WPartyItemReference"
        Me.DataGridViewTextBoxColumn592.Name = "DataGridViewTextBoxColumn592"
        Me.DataGridViewTextBoxColumn593.DataPropertyName = "WWarranty"
        Me.DataGridViewTextBoxColumn593.HeaderText = "WWarranty"
        Me.DataGridViewTextBoxColumn593.Name = "DataGridViewTextBoxColumn593"
        Me.DataGridViewTextBoxColumn594.DataPropertyName = "WCountryOfOrigin"
        Me.DataGridViewTextBoxColumn594.HeaderText = "WCountryOfOrigin"
        Me.DataGridViewTextBoxColumn594.Name = "DataGridViewTextBoxColumn594"
        Me.DataGridViewTextBoxColumn595.DataPropertyName = "WCustomize1"
        Me.DataGridViewTextBoxColumn595.HeaderText = "WCustomize1"
        Me.DataGridViewTextBoxColumn595.Name = "DataGridViewTextBoxColumn595"
        Me.DataGridViewTextBoxColumn596.DataPropertyName = "WCustomize2"
        Me.DataGridViewTextBoxColumn596.HeaderText = "WCustomize2"
        Me.DataGridViewTextBoxColumn596.Name = "DataGridViewTextBoxColumn596"
        Me.DataGridViewTextBoxColumn597.DataPropertyName = "DefaultSearchFocus"
        Me.DataGridViewTextBoxColumn597.HeaderText = "DefaultSearchFocus"
        Me.DataGridViewTextBoxColumn597.Name = "DataGridViewTextBoxColumn597"
        Me.DataGridViewTextBoxColumn598.DataPropertyName = "PriceListSelection"
        Me.DataGridViewTextBoxColumn598.HeaderText = "PriceListSelection"
        Me.DataGridViewTextBoxColumn598.Name = "DataGridViewTextBoxColumn598"
        Me.DataGridViewTextBoxColumn599.DataPropertyName = "WCustomize3"
        Me.DataGridViewTextBoxColumn599.HeaderText = "WCustomize3"
        Me.DataGridViewTextBoxColumn599.Name = "DataGridViewTextBoxColumn599"
        Me.DataGridViewTextBoxColumn600.DataPropertyName = "DefaultStkLocation"
        Me.DataGridViewTextBoxColumn600.HeaderText = "DefaultStkLocation"
        Me.DataGridViewTextBoxColumn600.Name = "DataGridViewTextBoxColumn600"
        Me.DataGridViewTextBoxColumn601.DataPropertyName = "MinMaxPriceVouchers"
        Me.DataGridViewTextBoxColumn601.HeaderText = "MinMaxPriceVouchers"
        Me.DataGridViewTextBoxColumn601.Name = "DataGridViewTextBoxColumn601"
        Me.DataGridViewTextBoxColumn602.DataPropertyName = "SMSSendingMode"
        Me.DataGridViewTextBoxColumn602.HeaderText = "SMSSendingMode"
        Me.DataGridViewTextBoxColumn602.Name = "DataGridViewTextBoxColumn602"
        Me.DataGridViewTextBoxColumn603.DataPropertyName = "SMSTemplateID"
        Me.DataGridViewTextBoxColumn603.HeaderText = "SMSTemplateID"
        Me.DataGridViewTextBoxColumn603.Name = "DataGridViewTextBoxColumn603"
        Me.DataGridViewTextBoxColumn604.DataPropertyName = "WUpdRetailPricePer"
        Me.DataGridViewTextBoxColumn604.HeaderText = "WUpdRetailPricePer"
        Me.DataGridViewTextBoxColumn604.Name = "DataGridViewTextBoxColumn604"
        Me.DataGridViewTextBoxColumn605.DataPropertyName = "WUpdRetailPriceAmt"
        Me.DataGridViewTextBoxColumn605.HeaderText = "WUpdRetailPriceAmt"
        Me.DataGridViewTextBoxColumn605.Name = "DataGridViewTextBoxColumn605"
        Me.DataGridViewTextBoxColumn606.DataPropertyName = "WUpdWholesalePricePer"
        Me.DataGridViewTextBoxColumn606.HeaderText = "WUpdWholesalePricePer"
        Me.DataGridViewTextBoxColumn606.Name = "DataGridViewTextBoxColumn606"
        Me.DataGridViewTextBoxColumn607.DataPropertyName = "WUpdWholesalePriceAmt"
        Me.DataGridViewTextBoxColumn607.HeaderText = "WUpdWholesalePriceAmt"
        Me.DataGridViewTextBoxColumn607.Name = "DataGridViewTextBoxColumn607"
        Me.DataGridViewTextBoxColumn608.DataPropertyName = "WUpdMRPPer"
        Me.DataGridViewTextBoxColumn608.HeaderText = "WUpdMRPPer"
        Me.DataGridViewTextBoxColumn608.Name = "DataGridViewTextBoxColumn608"
        Me.DataGridViewTextBoxColumn609.DataPropertyName = "WUpdMRPAmt"
        Me.DataGridViewTextBoxColumn609.HeaderText = "WUpdMRPAmt"
        Me.DataGridViewTextBoxColumn609.Name = "DataGridViewTextBoxColumn609"
        Me.DataGridViewImageColumn500.DataPropertyName = "VoucherQRcode"
        Me.DataGridViewImageColumn500.HeaderText = "VoucherQRcode"
        Me.DataGridViewImageColumn500.Name = "DataGridViewImageColumn500"
        Me.DataGridViewTextBoxColumn610.DataPropertyName = "ItemwisePrintSelection"
        Me.DataGridViewTextBoxColumn610.HeaderText = "ItemwisePrintSelection"
        Me.DataGridViewTextBoxColumn610.Name = "DataGridViewTextBoxColumn610"
        Me.DataGridViewTextBoxColumn611.DataPropertyName = "PrintPageSize"
        Me.DataGridViewTextBoxColumn611.HeaderText = "PrintPageSize"
        Me.DataGridViewTextBoxColumn611.Name = "DataGridViewTextBoxColumn611"
        Me.DataGridViewTextBoxColumn612.DataPropertyName = "DefTAXCatShortNo"
        Me.DataGridViewTextBoxColumn612.HeaderText = "DefTAXCatShortNo"
        Me.DataGridViewTextBoxColumn612.Name = "DataGridViewTextBoxColumn612"
        Me.DataGridViewTextBoxColumn613.DataPropertyName = "PageSizeTemplate"
        Me.DataGridViewTextBoxColumn613.HeaderText = "PageSizeTemplate"
        Me.DataGridViewTextBoxColumn613.Name = "DataGridViewTextBoxColumn613"
        Me.DataGridViewTextBoxColumn614.DataPropertyName = "SummarizeItemsOnBarcodeScan"
        Me.DataGridViewTextBoxColumn614.HeaderText = "SummarizeItemsOnBarcodeScan"
        Me.DataGridViewTextBoxColumn614.Name = "DataGridViewTextBoxColumn614"
        Me.DataGridViewTextBoxColumn615.DataPropertyName = "PrintWidth"
        Me.DataGridViewTextBoxColumn615.HeaderText = "PrintWidth"
        Me.DataGridViewTextBoxColumn615.Name = "DataGridViewTextBoxColumn615"
        Me.DataGridViewTextBoxColumn616.DataPropertyName = "PrintHeight"
        Me.DataGridViewTextBoxColumn616.HeaderText = "PrintHeight"
        Me.DataGridViewTextBoxColumn616.Name = "DataGridViewTextBoxColumn616"
        Me.DataGridViewTextBoxColumn617.DataPropertyName = "AutoSalesPriceUpdate"
        Me.DataGridViewTextBoxColumn617.HeaderText = "AutoSalesPriceUpdate"
        Me.DataGridViewTextBoxColumn617.Name = "DataGridViewTextBoxColumn617"
        Me.DataGridViewTextBoxColumn618.DataPropertyName = "WCostRate"
        Me.DataGridViewTextBoxColumn618.HeaderText = "WCostRate"
        Me.DataGridViewTextBoxColumn618.Name = "DataGridViewTextBoxColumn618"
        Me.DataGridViewTextBoxColumn619.DataPropertyName = "WFreeQty"
        Me.DataGridViewTextBoxColumn619.HeaderText = "WFreeQty"
        Me.DataGridViewTextBoxColumn619.Name = "DataGridViewTextBoxColumn619"
        Me.DataGridViewTextBoxColumn620.DataPropertyName = "CompulsoryEmployeeSelect"
        Me.DataGridViewTextBoxColumn620.HeaderText = "CompulsoryEmployeeSelect"
        Me.DataGridViewTextBoxColumn620.Name = "DataGridViewTextBoxColumn620"
        Me.DataGridViewTextBoxColumn621.DataPropertyName = "WFreeAmt"
        Me.DataGridViewTextBoxColumn621.HeaderText = "WFreeAmt"
        Me.DataGridViewTextBoxColumn621.Name = "DataGridViewTextBoxColumn621"
        Me.DataGridViewTextBoxColumn622.DataPropertyName = "WCostPlusTax"
        Me.DataGridViewTextBoxColumn622.HeaderText = "WCostPlusTax"
        Me.DataGridViewTextBoxColumn622.Name = "DataGridViewTextBoxColumn622"
        Me.DataGridViewTextBoxColumn623.DataPropertyName = "WEmployee"
        Me.DataGridViewTextBoxColumn623.HeaderText = "WEmployee"
        Me.DataGridViewTextBoxColumn623.Name = "DataGridViewTextBoxColumn623"
        Me.DataGridViewTextBoxColumn624.DataPropertyName = "WLineDescription"
        Me.DataGridViewTextBoxColumn624.HeaderText = "WLineDescription"
        Me.DataGridViewTextBoxColumn624.Name = "DataGridViewTextBoxColumn624"
        Me.DataGridViewTextBoxColumn625.DataPropertyName = "WStockLocation"
        Me.DataGridViewTextBoxColumn625.HeaderText = "WStockLocation"
        Me.DataGridViewTextBoxColumn625.Name = "DataGridViewTextBoxColumn625"
        Me.DataGridViewTextBoxColumn626.DataPropertyName = "WPicture"
        Me.DataGridViewTextBoxColumn626.HeaderText = "WPicture"
        Me.DataGridViewTextBoxColumn626.Name = "DataGridViewTextBoxColumn626"
        Me.DataGridViewTextBoxColumn627.DataPropertyName = "WLandingCost"
        Me.DataGridViewTextBoxColumn627.HeaderText = "WLandingCost"
        Me.DataGridViewTextBoxColumn627.Name = "DataGridViewTextBoxColumn627"
        Me.DataGridViewTextBoxColumn628.DataPropertyName = "WAverageCost"
        Me.DataGridViewTextBoxColumn628.HeaderText = "WAverageCost"
        Me.DataGridViewTextBoxColumn628.Name = "DataGridViewTextBoxColumn628"
        Me.DataGridViewTextBoxColumn629.DataPropertyName = "WLastCost"
        Me.DataGridViewTextBoxColumn629.HeaderText = "WLastCost"
        Me.DataGridViewTextBoxColumn629.Name = "DataGridViewTextBoxColumn629"
        Me.DataGridViewTextBoxColumn630.DataPropertyName = "WSearchLastPCost"
        Me.DataGridViewTextBoxColumn630.HeaderText = "WSearchLastPCost"
        Me.DataGridViewTextBoxColumn630.Name = "DataGridViewTextBoxColumn630"
        Me.DataGridViewTextBoxColumn631.DataPropertyName = "WSearchAvgCost"
        Me.DataGridViewTextBoxColumn631.HeaderText = "WSearchAvgCost"
        Me.DataGridViewTextBoxColumn631.Name = "DataGridViewTextBoxColumn631"
        Me.DataGridViewTextBoxColumn632.DataPropertyName = "WSearchLandedCost"
        Me.DataGridViewTextBoxColumn632.HeaderText = "WSearchLandedCost"
        Me.DataGridViewTextBoxColumn632.Name = "DataGridViewTextBoxColumn632"
        '
        'ItemHeadTblDataGridView
        '
        Me.ItemHeadTblDataGridView.AllowUserToAddRows = False
        Me.ItemHeadTblDataGridView.AutoGenerateColumns = False
        Me.ItemHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ItemHeadTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn633, Me.DataGridViewTextBoxColumn634, Me.DataGridViewTextBoxColumn635, Me.DataGridViewTextBoxColumn636, Me.DataGridViewTextBoxColumn637, Me.DataGridViewTextBoxColumn638, Me.DataGridViewTextBoxColumn639, Me.DataGridViewTextBoxColumn640, Me.DataGridViewTextBoxColumn641, Me.DataGridViewTextBoxColumn642, Me.DataGridViewTextBoxColumn643, Me.DataGridViewTextBoxColumn644, Me.DataGridViewTextBoxColumn645, Me.DataGridViewTextBoxColumn646, Me.DataGridViewTextBoxColumn647, Me.DataGridViewTextBoxColumn648, Me.DataGridViewTextBoxColumn649, Me.DataGridViewTextBoxColumn650, Me.DataGridViewTextBoxColumn651, Me.DataGridViewTextBoxColumn652, Me.DataGridViewTextBoxColumn653, Me.DataGridViewTextBoxColumn654, Me.DataGridViewTextBoxColumn655, Me.DataGridViewImageColumn501, Me.DataGridViewTextBoxColumn656, Me.DataGridViewTextBoxColumn657, Me.DataGridViewTextBoxColumn658, Me.DataGridViewTextBoxColumn659, Me.DataGridViewTextBoxColumn660, Me.DataGridViewTextBoxColumn661, Me.DataGridViewTextBoxColumn662, Me.DataGridViewTextBoxColumn663, Me.DataGridViewTextBoxColumn664, Me.DataGridViewTextBoxColumn665, Me.DataGridViewTextBoxColumn666, Me.DataGridViewTextBoxColumn667, Me.DataGridViewTextBoxColumn668, Me.DataGridViewTextBoxColumn669, Me.DataGridViewTextBoxColumn670, Me.DataGridViewTextBoxColumn671, Me.DataGridViewTextBoxColumn672, Me.DataGridViewTextBoxColumn673, Me.DataGridViewTextBoxColumn674, Me.DataGridViewTextBoxColumn675, Me.ItemLastCost, Me.ItemAverageCost, Me.ItemLandingCost, Me.DataGridViewTextBoxColumn676, Me.DataGridViewTextBoxColumn677})
        Me.ItemHeadTblDataGridView.DataSource = Me.ItemHeadTblBindingSource
        Me.DataGridViewTextBoxColumn633.DataPropertyName = "ItemID"
        Me.DataGridViewTextBoxColumn633.HeaderText = "ItemID"
        Me.DataGridViewTextBoxColumn633.Name = "DataGridViewTextBoxColumn633"
        Me.DataGridViewTextBoxColumn634.DataPropertyName = "ItemName"
        Me.DataGridViewTextBoxColumn634.HeaderText = "ItemName"
        Me.DataGridViewTextBoxColumn634.Name = "DataGridViewTextBoxColumn634"
        Me.DataGridViewTextBoxColumn635.DataPropertyName = "ItemNameOthLang"
        Me.DataGridViewTextBoxColumn635.HeaderText = "ItemNameOthLang"
        Me.DataGridViewTextBoxColumn635.Name = "DataGridViewTextBoxColumn635"
        Me.DataGridViewTextBoxColumn636.DataPropertyName = "ItemCode"
        Me.DataGridViewTextBoxColumn636.HeaderText = "ItemCode"
        Me.DataGridViewTextBoxColumn636.Name = "DataGridViewTextBoxColumn636"
        Me.DataGridViewTextBoxColumn637.DataPropertyName = "ItemBarcode"
        Me.DataGridViewTextBoxColumn637.HeaderText = "ItemBarcode"
        Me.DataGridViewTextBoxColumn637.Name = "DataGridViewTextBoxColumn637"
        Me.DataGridViewTextBoxColumn638.DataPropertyName = "ItemMode"
        Me.DataGridViewTextBoxColumn638.HeaderText = "ItemMode"
        Me.DataGridViewTextBoxColumn638.Name = "DataGridViewTextBoxColumn638"
        Me.DataGridViewTextBoxColumn639.DataPropertyName = "ItemUnit"
        Me.DataGridViewTextBoxColumn639.HeaderText = "ItemUnit"
        Me.DataGridViewTextBoxColumn639.Name = "DataGridViewTextBoxColumn639"
        Me.DataGridViewTextBoxColumn640.DataPropertyName = "ItemUnitConv"
        Me.DataGridViewTextBoxColumn640.HeaderText = "ItemUnitConv"
        Me.DataGridViewTextBoxColumn640.Name = "DataGridViewTextBoxColumn640"
        Me.DataGridViewTextBoxColumn641.DataPropertyName = "ItemCategory"
        Me.DataGridViewTextBoxColumn641.HeaderText = "ItemCategory"
        Me.DataGridViewTextBoxColumn641.Name = "DataGridViewTextBoxColumn641"
        Me.DataGridViewTextBoxColumn642.DataPropertyName = "ItemManufacturer"
        Me.DataGridViewTextBoxColumn642.HeaderText = "ItemManufacturer"
        Me.DataGridViewTextBoxColumn642.Name = "DataGridViewTextBoxColumn642"
        Me.DataGridViewTextBoxColumn643.DataPropertyName = "ItemRack"
        Me.DataGridViewTextBoxColumn643.HeaderText = "ItemRack"
        Me.DataGridViewTextBoxColumn643.Name = "DataGridViewTextBoxColumn643"
        Me.DataGridViewTextBoxColumn644.DataPropertyName = "ItemCostRate"
        Me.DataGridViewTextBoxColumn644.HeaderText = "ItemCostRate"
        Me.DataGridViewTextBoxColumn644.Name = "DataGridViewTextBoxColumn644"
        Me.DataGridViewTextBoxColumn645.DataPropertyName = "ItemSaleRate"
        Me.DataGridViewTextBoxColumn645.HeaderText = "ItemSaleRate"
        Me.DataGridViewTextBoxColumn645.Name = "DataGridViewTextBoxColumn645"
        Me.DataGridViewTextBoxColumn646.DataPropertyName = "ItemWholesaleRate"
        Me.DataGridViewTextBoxColumn646.HeaderText = "ItemWholesaleRate"
        Me.DataGridViewTextBoxColumn646.Name = "DataGridViewTextBoxColumn646"
        Me.DataGridViewTextBoxColumn647.DataPropertyName = "ItemMRPRate"
        Me.DataGridViewTextBoxColumn647.HeaderText = "ItemMRPRate"
        Me.DataGridViewTextBoxColumn647.Name = "DataGridViewTextBoxColumn647"
        Me.DataGridViewTextBoxColumn648.DataPropertyName = "ItemTAXClass"
        Me.DataGridViewTextBoxColumn648.HeaderText = "ItemTAXClass"
        Me.DataGridViewTextBoxColumn648.Name = "DataGridViewTextBoxColumn648"
        Me.DataGridViewTextBoxColumn649.DataPropertyName = "ItemTotalVatPer"
        Me.DataGridViewTextBoxColumn649.HeaderText = "ItemTotalVatPer"
        Me.DataGridViewTextBoxColumn649.Name = "DataGridViewTextBoxColumn649"
        Me.DataGridViewTextBoxColumn650.DataPropertyName = "ItemPurchaseVatPer"
        Me.DataGridViewTextBoxColumn650.HeaderText = "ItemPurchaseVatPer"
        Me.DataGridViewTextBoxColumn650.Name = "DataGridViewTextBoxColumn650"
        Me.DataGridViewTextBoxColumn651.DataPropertyName = "ItemSalesVatPer"
        Me.DataGridViewTextBoxColumn651.HeaderText = "ItemSalesVatPer"
        Me.DataGridViewTextBoxColumn651.Name = "DataGridViewTextBoxColumn651"
        Me.DataGridViewTextBoxColumn652.DataPropertyName = "ItemSGSTPer"
        Me.DataGridViewTextBoxColumn652.HeaderText = "ItemSGSTPer"
        Me.DataGridViewTextBoxColumn652.Name = "DataGridViewTextBoxColumn652"
        Me.DataGridViewTextBoxColumn653.DataPropertyName = "ItemCGSTPer"
        Me.DataGridViewTextBoxColumn653.HeaderText = "ItemCGSTPer"
        Me.DataGridViewTextBoxColumn653.Name = "DataGridViewTextBoxColumn653"
        Me.DataGridViewTextBoxColumn654.DataPropertyName = "ItemIGSTPer"
        Me.DataGridViewTextBoxColumn654.HeaderText = "ItemIGSTPer"
        Me.DataGridViewTextBoxColumn654.Name = "DataGridViewTextBoxColumn654"
        Me.DataGridViewTextBoxColumn655.DataPropertyName = "ItemCESSPer"
        Me.DataGridViewTextBoxColumn655.HeaderText = "ItemCESSPer"
        Me.DataGridViewTextBoxColumn655.Name = "DataGridViewTextBoxColumn655"
        Me.DataGridViewImageColumn501.DataPropertyName = "ItemImage"
        Me.DataGridViewImageColumn501.HeaderText = "ItemImage"
        Me.DataGridViewImageColumn501.Name = "DataGridViewImageColumn501"
        Me.DataGridViewTextBoxColumn656.DataPropertyName = "ItemDescription"
        Me.DataGridViewTextBoxColumn656.HeaderText = "ItemDescription"
        Me.DataGridViewTextBoxColumn656.Name = "DataGridViewTextBoxColumn656"
        Me.DataGridViewTextBoxColumn657.DataPropertyName = "ItemReOrderLevel"
        Me.DataGridViewTextBoxColumn657.HeaderText = "ItemReOrderLevel"
        Me.DataGridViewTextBoxColumn657.Name = "DataGridViewTextBoxColumn657"
        Me.DataGridViewTextBoxColumn658.DataPropertyName = "ItemDeActive"
        Me.DataGridViewTextBoxColumn658.HeaderText = "ItemDeActive"
        Me.DataGridViewTextBoxColumn658.Name = "DataGridViewTextBoxColumn658"
        Me.DataGridViewTextBoxColumn659.DataPropertyName = "ItemDiscountPer"
        Me.DataGridViewTextBoxColumn659.HeaderText = "ItemDiscountPer"
        Me.DataGridViewTextBoxColumn659.Name = "DataGridViewTextBoxColumn659"
        Me.DataGridViewTextBoxColumn660.DataPropertyName = "ItemFollowUp"
        Me.DataGridViewTextBoxColumn660.HeaderText = "ItemFollowUp"
        Me.DataGridViewTextBoxColumn660.Name = "DataGridViewTextBoxColumn660"
        Me.DataGridViewTextBoxColumn661.DataPropertyName = "ItemBatchStatus"
        Me.DataGridViewTextBoxColumn661.HeaderText = "ItemBatchStatus"
        Me.DataGridViewTextBoxColumn661.Name = "DataGridViewTextBoxColumn661"
        Me.DataGridViewTextBoxColumn662.DataPropertyName = "ItemWarranty"
        Me.DataGridViewTextBoxColumn662.HeaderText = "ItemWarranty"
        Me.DataGridViewTextBoxColumn662.Name = "DataGridViewTextBoxColumn662"
        Me.DataGridViewTextBoxColumn663.DataPropertyName = "ItemCountryOfOrigin"
        Me.DataGridViewTextBoxColumn663.HeaderText = "ItemCountryOfOrigin"
        Me.DataGridViewTextBoxColumn663.Name = "DataGridViewTextBoxColumn663"
        Me.DataGridViewTextBoxColumn664.DataPropertyName = "ItemSection"
        Me.DataGridViewTextBoxColumn664.HeaderText = "ItemSection"
        Me.DataGridViewTextBoxColumn664.Name = "DataGridViewTextBoxColumn664"
        Me.DataGridViewTextBoxColumn665.DataPropertyName = "ItemServiceReminder"
        Me.DataGridViewTextBoxColumn665.HeaderText = "ItemServiceReminder"
        Me.DataGridViewTextBoxColumn665.Name = "DataGridViewTextBoxColumn665"
        Me.DataGridViewTextBoxColumn666.DataPropertyName = "ItemServiceRemindDays"
        Me.DataGridViewTextBoxColumn666.HeaderText = "ItemServiceRemindDays"
        Me.DataGridViewTextBoxColumn666.Name = "DataGridViewTextBoxColumn666"
        Me.DataGridViewTextBoxColumn667.DataPropertyName = "ItemDueTittle"
        Me.DataGridViewTextBoxColumn667.HeaderText = "ItemDueTittle"
        Me.DataGridViewTextBoxColumn667.Name = "DataGridViewTextBoxColumn667"
        Me.DataGridViewTextBoxColumn668.DataPropertyName = "PriceList01"
        Me.DataGridViewTextBoxColumn668.HeaderText = "PriceList01"
        Me.DataGridViewTextBoxColumn668.Name = "DataGridViewTextBoxColumn668"
        Me.DataGridViewTextBoxColumn669.DataPropertyName = "PriceList02"
        Me.DataGridViewTextBoxColumn669.HeaderText = "PriceList02"
        Me.DataGridViewTextBoxColumn669.Name = "DataGridViewTextBoxColumn669"
        Me.DataGridViewTextBoxColumn670.DataPropertyName = "PriceList03"
        Me.DataGridViewTextBoxColumn670.HeaderText = "PriceList03"
        Me.DataGridViewTextBoxColumn670.Name = "DataGridViewTextBoxColumn670"
        Me.DataGridViewTextBoxColumn671.DataPropertyName = "PriceList04"
        Me.DataGridViewTextBoxColumn671.HeaderText = "PriceList04"
        Me.DataGridViewTextBoxColumn671.Name = "DataGridViewTextBoxColumn671"
        Me.DataGridViewTextBoxColumn672.DataPropertyName = "PriceList05"
        Me.DataGridViewTextBoxColumn672.HeaderText = "PriceList05"
        Me.DataGridViewTextBoxColumn672.Name = "DataGridViewTextBoxColumn672"
        Me.DataGridViewTextBoxColumn673.DataPropertyName = "ItemAddons"
        Me.DataGridViewTextBoxColumn673.HeaderText = "ItemAddons"
        Me.DataGridViewTextBoxColumn673.Name = "DataGridViewTextBoxColumn673"
        Me.DataGridViewTextBoxColumn674.DataPropertyName = "ItemSupplier"
        Me.DataGridViewTextBoxColumn674.HeaderText = "ItemSupplier"
        Me.DataGridViewTextBoxColumn674.Name = "DataGridViewTextBoxColumn674"
        Me.DataGridViewTextBoxColumn675.DataPropertyName = "ItemRebatePer"
        Me.DataGridViewTextBoxColumn675.HeaderText = "ItemRebatePer"
        Me.DataGridViewTextBoxColumn675.Name = "DataGridViewTextBoxColumn675"
        Me.ItemLastCost.DataPropertyName = "ItemLastCost"
        Me.ItemLastCost.HeaderText = "ItemLastCost"
        Me.ItemLastCost.Name = "ItemLastCost"
        Me.ItemAverageCost.DataPropertyName = "ItemAverageCost"
        Me.ItemAverageCost.HeaderText = "ItemAverageCost"
        Me.ItemAverageCost.Name = "ItemAverageCost"
        Me.ItemLandingCost.DataPropertyName = "ItemLandingCost"
        Me.ItemLandingCost.HeaderText = "ItemLandingCost"
        Me.ItemLandingCost.Name = "ItemLandingCost"
        Me.DataGridViewTextBoxColumn676.DataPropertyName = "ItemAnywareSearch"
        Me.DataGridViewTextBoxColumn676.HeaderText = "ItemAnywareSearch"
        Me.DataGridViewTextBoxColumn676.Name = "DataGridViewTextBoxColumn676"
        Me.DataGridViewTextBoxColumn677.DataPropertyName = "ItemSort"
        Me.DataGridViewTextBoxColumn677.HeaderText = "ItemSort"
        Me.DataGridViewTextBoxColumn677.Name = "DataGridViewTextBoxColumn677"
        '
        'UnitConvertionHeadDataGridView
        '
        Me.UnitConvertionHeadDataGridView.AllowUserToAddRows = False
        Me.UnitConvertionHeadDataGridView.AutoGenerateColumns = False
        Me.UnitConvertionHeadDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.UnitConvertionHeadDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn678, Me.DataGridViewTextBoxColumn679, Me.DataGridViewTextBoxColumn680, Me.DataGridViewTextBoxColumn681, Me.DataGridViewTextBoxColumn682, Me.DataGridViewTextBoxColumn683, Me.DataGridViewTextBoxColumn684, Me.DataGridViewTextBoxColumn685, Me.DataGridViewTextBoxColumn686, Me.DataGridViewTextBoxColumn687, Me.DataGridViewTextBoxColumn688, Me.ConvLastCost, Me.ConvAverageCost, Me.ConvLandingCost})
        Me.UnitConvertionHeadDataGridView.DataSource = Me.UnitConvertionHeadBindingSource
        Me.DataGridViewTextBoxColumn678.DataPropertyName = "ConvID"
        Me.DataGridViewTextBoxColumn678.HeaderText = "ConvID"
        Me.DataGridViewTextBoxColumn678.Name = "DataGridViewTextBoxColumn678"
        Me.DataGridViewTextBoxColumn679.DataPropertyName = "ConvItemCode"
        Me.DataGridViewTextBoxColumn679.HeaderText = "ConvItemCode"
        Me.DataGridViewTextBoxColumn679.Name = "DataGridViewTextBoxColumn679"
        Me.DataGridViewTextBoxColumn680.DataPropertyName = "ConvItemName"
        Me.DataGridViewTextBoxColumn680.HeaderText = "ConvItemName"
        Me.DataGridViewTextBoxColumn680.Name = "DataGridViewTextBoxColumn680"
        Me.DataGridViewTextBoxColumn681.DataPropertyName = "ConvBarcode"
        Me.DataGridViewTextBoxColumn681.HeaderText = "ConvBarcode"
        Me.DataGridViewTextBoxColumn681.Name = "DataGridViewTextBoxColumn681"
        Me.DataGridViewTextBoxColumn682.DataPropertyName = "ConvMainUnit"
        Me.DataGridViewTextBoxColumn682.HeaderText = "ConvMainUnit"
        Me.DataGridViewTextBoxColumn682.Name = "DataGridViewTextBoxColumn682"
        Me.DataGridViewTextBoxColumn683.DataPropertyName = "ConvCostPrice"
        Me.DataGridViewTextBoxColumn683.HeaderText = "ConvCostPrice"
        Me.DataGridViewTextBoxColumn683.Name = "DataGridViewTextBoxColumn683"
        Me.DataGridViewTextBoxColumn684.DataPropertyName = "ConvRetailPrice"
        Me.DataGridViewTextBoxColumn684.HeaderText = "ConvRetailPrice"
        Me.DataGridViewTextBoxColumn684.Name = "DataGridViewTextBoxColumn684"
        Me.DataGridViewTextBoxColumn685.DataPropertyName = "ConvMRP"
        Me.DataGridViewTextBoxColumn685.HeaderText = "ConvMRP"
        Me.DataGridViewTextBoxColumn685.Name = "DataGridViewTextBoxColumn685"
        Me.DataGridViewTextBoxColumn686.DataPropertyName = "ConvWholesalePrice"
        Me.DataGridViewTextBoxColumn686.HeaderText = "ConvWholesalePrice"
        Me.DataGridViewTextBoxColumn686.Name = "DataGridViewTextBoxColumn686"
        Me.DataGridViewTextBoxColumn687.DataPropertyName = "ConvtedUnit"
        Me.DataGridViewTextBoxColumn687.HeaderText = "ConvtedUnit"
        Me.DataGridViewTextBoxColumn687.Name = "DataGridViewTextBoxColumn687"
        Me.DataGridViewTextBoxColumn688.DataPropertyName = "ConvUnitOfMessure"
        Me.DataGridViewTextBoxColumn688.HeaderText = "ConvUnitOfMessure"
        Me.DataGridViewTextBoxColumn688.Name = "DataGridViewTextBoxColumn688"
        Me.ConvLastCost.DataPropertyName = "ConvLastCost"
        Me.ConvLastCost.HeaderText = "ConvLastCost"
        Me.ConvLastCost.Name = "ConvLastCost"
        Me.ConvAverageCost.DataPropertyName = "ConvAverageCost"
        Me.ConvAverageCost.HeaderText = "ConvAverageCost"
        Me.ConvAverageCost.Name = "ConvAverageCost"
        Me.ConvLandingCost.DataPropertyName = "ConvLandingCost"
        Me.ConvLandingCost.HeaderText = "ConvLandingCost"
        Me.ConvLandingCost.Name = "ConvLandingCost"
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn689, Me.DataGridViewTextBoxColumn690, Me.DataGridViewTextBoxColumn691, Me.DataGridViewTextBoxColumn692, Me.DataGridViewTextBoxColumn693, Me.DataGridViewTextBoxColumn694, Me.DataGridViewTextBoxColumn695, Me.DataGridViewTextBoxColumn696, Me.DataGridViewTextBoxColumn697, Me.DataGridViewTextBoxColumn698, Me.DataGridViewTextBoxColumn699, Me.DataGridViewTextBoxColumn700, Me.DataGridViewTextBoxColumn701, Me.DataGridViewTextBoxColumn702, Me.BatchLastCost, Me.BatchLandingCost})
        Me.DataGridView3.DataSource = Me.BatchHeadBindingSource
        Me.DataGridViewTextBoxColumn689.DataPropertyName = "BatchID"
        Me.DataGridViewTextBoxColumn689.HeaderText = "BatchID"
        Me.DataGridViewTextBoxColumn689.Name = "DataGridViewTextBoxColumn689"
        Me.DataGridViewTextBoxColumn690.DataPropertyName = "BatchCode"
        Me.DataGridViewTextBoxColumn690.HeaderText = "BatchCode"
        Me.DataGridViewTextBoxColumn690.Name = "DataGridViewTextBoxColumn690"
        Me.DataGridViewTextBoxColumn691.DataPropertyName = "BatchExpiry"
        Me.DataGridViewTextBoxColumn691.HeaderText = "BatchExpiry"
        Me.DataGridViewTextBoxColumn691.Name = "DataGridViewTextBoxColumn691"
        Me.DataGridViewTextBoxColumn692.DataPropertyName = "BatchItemName"
        Me.DataGridViewTextBoxColumn692.HeaderText = "BatchItemName"
        Me.DataGridViewTextBoxColumn692.Name = "DataGridViewTextBoxColumn692"
        Me.DataGridViewTextBoxColumn693.DataPropertyName = "BatchItemCode"
        Me.DataGridViewTextBoxColumn693.HeaderText = "BatchItemCode"
        Me.DataGridViewTextBoxColumn693.Name = "DataGridViewTextBoxColumn693"
        Me.DataGridViewTextBoxColumn694.DataPropertyName = "BatchItemBarcode"
        Me.DataGridViewTextBoxColumn694.HeaderText = "BatchItemBarcode"
        Me.DataGridViewTextBoxColumn694.Name = "DataGridViewTextBoxColumn694"
        Me.DataGridViewTextBoxColumn695.DataPropertyName = "BatchPackingDate"
        Me.DataGridViewTextBoxColumn695.HeaderText = "BatchPackingDate"
        Me.DataGridViewTextBoxColumn695.Name = "DataGridViewTextBoxColumn695"
        Me.DataGridViewTextBoxColumn696.DataPropertyName = "BatchMRP"
        Me.DataGridViewTextBoxColumn696.HeaderText = "BatchMRP"
        Me.DataGridViewTextBoxColumn696.Name = "DataGridViewTextBoxColumn696"
        Me.DataGridViewTextBoxColumn697.DataPropertyName = "BatchAvailableQty"
        Me.DataGridViewTextBoxColumn697.HeaderText = "BatchAvailableQty"
        Me.DataGridViewTextBoxColumn697.Name = "DataGridViewTextBoxColumn697"
        Me.DataGridViewTextBoxColumn698.DataPropertyName = "BatchItemNameOlang"
        Me.DataGridViewTextBoxColumn698.HeaderText = "BatchItemNameOlang"
        Me.DataGridViewTextBoxColumn698.Name = "DataGridViewTextBoxColumn698"
        Me.DataGridViewTextBoxColumn699.DataPropertyName = "BatchCost"
        Me.DataGridViewTextBoxColumn699.HeaderText = "BatchCost"
        Me.DataGridViewTextBoxColumn699.Name = "DataGridViewTextBoxColumn699"
        Me.DataGridViewTextBoxColumn700.DataPropertyName = "BatchRetail"
        Me.DataGridViewTextBoxColumn700.HeaderText = "BatchRetail"
        Me.DataGridViewTextBoxColumn700.Name = "DataGridViewTextBoxColumn700"
        Me.DataGridViewTextBoxColumn701.DataPropertyName = "BatchWholsale"
        Me.DataGridViewTextBoxColumn701.HeaderText = "BatchWholsale"
        Me.DataGridViewTextBoxColumn701.Name = "DataGridViewTextBoxColumn701"
        Me.DataGridViewTextBoxColumn702.DataPropertyName = "BatchMRP"
        Me.DataGridViewTextBoxColumn702.HeaderText = "BatchMRP"
        Me.DataGridViewTextBoxColumn702.Name = "DataGridViewTextBoxColumn702"
        Me.BatchLastCost.DataPropertyName = "BatchLastCost"
        Me.BatchLastCost.HeaderText = "BatchLastCost"
        Me.BatchLastCost.Name = "BatchLastCost"
        Me.BatchLandingCost.DataPropertyName = "BatchLandingCost"
        Me.BatchLandingCost.HeaderText = "BatchLandingCost"
        Me.BatchLandingCost.Name = "BatchLandingCost"
        '
        'TransactionSingleTBLDataGridView
        '
        Me.TransactionSingleTBLDataGridView.AllowUserToAddRows = False
        Me.TransactionSingleTBLDataGridView.AutoGenerateColumns = False
        Me.TransactionSingleTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TransactionSingleTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn703, Me.DataGridViewTextBoxColumn704, Me.DataGridViewTextBoxColumn705, Me.DataGridViewTextBoxColumn706, Me.DataGridViewTextBoxColumn707, Me.DataGridViewTextBoxColumn708, Me.DataGridViewTextBoxColumn709, Me.DataGridViewTextBoxColumn710, Me.DataGridViewTextBoxColumn711, Me.DataGridViewTextBoxColumn712, Me.DataGridViewTextBoxColumn713, Me.DataGridViewTextBoxColumn714, Me.DataGridViewTextBoxColumn715, Me.DataGridViewTextBoxColumn716, Me.DataGridViewTextBoxColumn717, Me.DataGridViewTextBoxColumn718, Me.DataGridViewTextBoxColumn719, Me.DataGridViewTextBoxColumn720, Me.DataGridViewTextBoxColumn721, Me.DataGridViewTextBoxColumn722, Me.DataGridViewTextBoxColumn723, Me.DataGridViewTextBoxColumn724, Me.DataGridViewTextBoxColumn725, Me.DataGridViewTextBoxColumn726, Me.DataGridViewTextBoxColumn727, Me.DataGridViewTextBoxColumn728, Me.DataGridViewTextBoxColumn729, Me.DataGridViewTextBoxColumn730, Me.DataGridViewTextBoxColumn731, Me.DataGridViewTextBoxColumn732, Me.DataGridViewTextBoxColumn733, Me.DataGridViewTextBoxColumn734, Me.DataGridViewTextBoxColumn735, Me.DataGridViewTextBoxColumn736, Me.DataGridViewTextBoxColumn737, Me.DataGridViewTextBoxColumn738, Me.DataGridViewTextBoxColumn739, Me.DataGridViewTextBoxColumn740, Me.DataGridViewTextBoxColumn741, Me.DataGridViewTextBoxColumn742, Me.DataGridViewTextBoxColumn743, Me.DataGridViewTextBoxColumn744, Me.DataGridViewTextBoxColumn745, Me.DataGridViewTextBoxColumn746, Me.DataGridViewTextBoxColumn747, Me.DataGridViewTextBoxColumn748, Me.DataGridViewTextBoxColumn749, Me.MSProjectRef, Me.MSArea, Me.MSTAXCatShortNo, Me.MSPartyState, Me.MSPartyStateCode, Me.MSGSTTransactonType, Me.MSGSTBusinessType, Me.MSConvCurrencyNM, Me.MSConvCurrencyRate, Me.MSConvPriceTotal, Me.MSConvDiscTotal, Me.MSConvNetPriceTotal, Me.MSConvTaxTotal, Me.MSConvNetTotal, Me.MSConvInwords, Me.MSRef1, Me.MSRef2, Me.MSRef3, Me.MSRef4, Me.MSRef5, Me.MSRef6, Me.MSRef7, Me.MSRef8, Me.MSRef9, Me.MSRef10, Me.MSNonTaxableValue, Me.MSPartyMob, Me.MSPartyAddress, Me.MSOrderType, Me.DataGridViewTextBoxColumn753, Me.MSProfitPer, Me.MSShift, Me.MSFreeQty, Me.MSFreeAmt, Me.MSOrderID, Me.MSTaxCalculationMode, Me.MSCustomsDate, Me.MSCustomsDocNo, Me.MSCustomsCurrency, Me.MSCustomsBillAmt, Me.MSCustomsCIFValue, Me.MSCustomsDuty, Me.MSCustomsTaxable, Me.MSCustomsVAT, Me.MSCustomsOtherCharges, Me.MSCustomsDefinite, Me.MSCustomsMOP, Me.MSTotalLastCost, Me.MSTotalAverageCost, Me.MSTotalLandingCost, Me.DataGridViewTextBoxColumn754, Me.DataGridViewTextBoxColumn755, Me.DataGridViewTextBoxColumn756, Me.DataGridViewImageColumn502, Me.DataGridViewTextBoxColumn757, Me.DataGridViewImageColumn503, Me.DataGridViewTextBoxColumn758, Me.DataGridViewImageColumn504, Me.DataGridViewTextBoxColumn759, Me.DataGridViewImageColumn505, Me.DataGridViewTextBoxColumn760, Me.DataGridViewImageColumn506, Me.DataGridViewTextBoxColumn761, Me.DataGridViewImageColumn507, Me.IsOpenVoucher, Me.OpenVoucherPCName, Me.DataGridViewTextBoxColumn750, Me.DataGridViewTextBoxColumn751, Me.DataGridViewTextBoxColumn752})
        Me.TransactionSingleTBLDataGridView.DataSource = Me.TransactionSingleTBLBindingSource
        Me.DataGridViewTextBoxColumn703.DataPropertyName = "MSID"
        Me.DataGridViewTextBoxColumn703.HeaderText = "MSID"
        Me.DataGridViewTextBoxColumn703.Name = "DataGridViewTextBoxColumn703"
        Me.DataGridViewTextBoxColumn704.DataPropertyName = "MSVoucherName"
        Me.DataGridViewTextBoxColumn704.HeaderText = "MSVoucherName"
        Me.DataGridViewTextBoxColumn704.Name = "DataGridViewTextBoxColumn704"
        Me.DataGridViewTextBoxColumn705.DataPropertyName = "MSVoucherType"
        Me.DataGridViewTextBoxColumn705.HeaderText = "MSVoucherType"
        Me.DataGridViewTextBoxColumn705.Name = "DataGridViewTextBoxColumn705"
        Me.DataGridViewTextBoxColumn706.DataPropertyName = "MSInvNo"
        Me.DataGridViewTextBoxColumn706.HeaderText = "MSInvNo"
        Me.DataGridViewTextBoxColumn706.Name = "DataGridViewTextBoxColumn706"
        Me.DataGridViewTextBoxColumn707.DataPropertyName = "MSParyt"
        Me.DataGridViewTextBoxColumn707.HeaderText = "MSParyt"
        Me.DataGridViewTextBoxColumn707.Name = "DataGridViewTextBoxColumn707"
        Me.DataGridViewTextBoxColumn708.DataPropertyName = "MSTaxNo"
        Me.DataGridViewTextBoxColumn708.HeaderText = "MSTaxNo"
        Me.DataGridViewTextBoxColumn708.Name = "DataGridViewTextBoxColumn708"
        Me.DataGridViewTextBoxColumn709.DataPropertyName = "MSReference"
        Me.DataGridViewTextBoxColumn709.HeaderText = "MSReference"
        Me.DataGridViewTextBoxColumn709.Name = "DataGridViewTextBoxColumn709"
        Me.DataGridViewTextBoxColumn710.DataPropertyName = "MSDate"
        Me.DataGridViewTextBoxColumn710.HeaderText = "MSDate"
        Me.DataGridViewTextBoxColumn710.Name = "DataGridViewTextBoxColumn710"
        Me.DataGridViewTextBoxColumn711.DataPropertyName = "MSTime"
        Me.DataGridViewTextBoxColumn711.HeaderText = "MSTime"
        Me.DataGridViewTextBoxColumn711.Name = "DataGridViewTextBoxColumn711"
        Me.DataGridViewTextBoxColumn712.DataPropertyName = "MSPriceList"
        Me.DataGridViewTextBoxColumn712.HeaderText = "MSPriceList"
        Me.DataGridViewTextBoxColumn712.Name = "DataGridViewTextBoxColumn712"
        Me.DataGridViewTextBoxColumn713.DataPropertyName = "MSEmployee"
        Me.DataGridViewTextBoxColumn713.HeaderText = "MSEmployee"
        Me.DataGridViewTextBoxColumn713.Name = "DataGridViewTextBoxColumn713"
        Me.DataGridViewTextBoxColumn714.DataPropertyName = "MSUser"
        Me.DataGridViewTextBoxColumn714.HeaderText = "MSUser"
        Me.DataGridViewTextBoxColumn714.Name = "DataGridViewTextBoxColumn714"
        Me.DataGridViewTextBoxColumn715.DataPropertyName = "MSBranch"
        Me.DataGridViewTextBoxColumn715.HeaderText = "MSBranch"
        Me.DataGridViewTextBoxColumn715.Name = "DataGridViewTextBoxColumn715"
        Me.DataGridViewTextBoxColumn716.DataPropertyName = "MSTotalQty"
        Me.DataGridViewTextBoxColumn716.HeaderText = "MSTotalQty"
        Me.DataGridViewTextBoxColumn716.Name = "DataGridViewTextBoxColumn716"
        Me.DataGridViewTextBoxColumn717.DataPropertyName = "MSSgstTotal"
        Me.DataGridViewTextBoxColumn717.HeaderText = "MSSgstTotal"
        Me.DataGridViewTextBoxColumn717.Name = "DataGridViewTextBoxColumn717"
        Me.DataGridViewTextBoxColumn718.DataPropertyName = "MSCgstTotal"
        Me.DataGridViewTextBoxColumn718.HeaderText = "MSCgstTotal"
        Me.DataGridViewTextBoxColumn718.Name = "DataGridViewTextBoxColumn718"
        Me.DataGridViewTextBoxColumn719.DataPropertyName = "MSIgstTotal"
        Me.DataGridViewTextBoxColumn719.HeaderText = "MSIgstTotal"
        Me.DataGridViewTextBoxColumn719.Name = "DataGridViewTextBoxColumn719"
        Me.DataGridViewTextBoxColumn720.DataPropertyName = "MSCessTotal"
        Me.DataGridViewTextBoxColumn720.HeaderText = "MSCessTotal"
        Me.DataGridViewTextBoxColumn720.Name = "DataGridViewTextBoxColumn720"
        Me.DataGridViewTextBoxColumn721.DataPropertyName = "MSGrandTotal"
        Me.DataGridViewTextBoxColumn721.HeaderText = "MSGrandTotal"
        Me.DataGridViewTextBoxColumn721.Name = "DataGridViewTextBoxColumn721"
        Me.DataGridViewTextBoxColumn722.DataPropertyName = "MSDiscountTotal"
        Me.DataGridViewTextBoxColumn722.HeaderText = "MSDiscountTotal"
        Me.DataGridViewTextBoxColumn722.Name = "DataGridViewTextBoxColumn722"
        Me.DataGridViewTextBoxColumn723.DataPropertyName = "MSTaxableAmtTotal"
        Me.DataGridViewTextBoxColumn723.HeaderText = "MSTaxableAmtTotal"
        Me.DataGridViewTextBoxColumn723.Name = "DataGridViewTextBoxColumn723"
        Me.DataGridViewTextBoxColumn724.DataPropertyName = "MSTaxTotal"
        Me.DataGridViewTextBoxColumn724.HeaderText = "MSTaxTotal"
        Me.DataGridViewTextBoxColumn724.Name = "DataGridViewTextBoxColumn724"
        Me.DataGridViewTextBoxColumn725.DataPropertyName = "MSNetTotal"
        Me.DataGridViewTextBoxColumn725.HeaderText = "MSNetTotal"
        Me.DataGridViewTextBoxColumn725.Name = "DataGridViewTextBoxColumn725"
        Me.DataGridViewTextBoxColumn726.DataPropertyName = "MSProfitTotal"
        Me.DataGridViewTextBoxColumn726.HeaderText = "MSProfitTotal"
        Me.DataGridViewTextBoxColumn726.Name = "DataGridViewTextBoxColumn726"
        Me.DataGridViewTextBoxColumn727.DataPropertyName = "MSModeOfPayment"
        Me.DataGridViewTextBoxColumn727.HeaderText = "MSModeOfPayment"
        Me.DataGridViewTextBoxColumn727.Name = "DataGridViewTextBoxColumn727"
        Me.DataGridViewTextBoxColumn728.DataPropertyName = "MSMOPCashAccount"
        Me.DataGridViewTextBoxColumn728.HeaderText = "MSMOPCashAccount"
        Me.DataGridViewTextBoxColumn728.Name = "DataGridViewTextBoxColumn728"
        Me.DataGridViewTextBoxColumn729.DataPropertyName = "MSMOPCashAmt"
        Me.DataGridViewTextBoxColumn729.HeaderText = "MSMOPCashAmt"
        Me.DataGridViewTextBoxColumn729.Name = "DataGridViewTextBoxColumn729"
        Me.DataGridViewTextBoxColumn730.DataPropertyName = "MSMOPBankAccount"
        Me.DataGridViewTextBoxColumn730.HeaderText = "MSMOPBankAccount"
        Me.DataGridViewTextBoxColumn730.Name = "DataGridViewTextBoxColumn730"
        Me.DataGridViewTextBoxColumn731.DataPropertyName = "MSMOPBankAmt"
        Me.DataGridViewTextBoxColumn731.HeaderText = "MSMOPBankAmt"
        Me.DataGridViewTextBoxColumn731.Name = "DataGridViewTextBoxColumn731"
        Me.DataGridViewTextBoxColumn732.DataPropertyName = "MSMOPCreditAccount"
        Me.DataGridViewTextBoxColumn732.HeaderText = "MSMOPCreditAccount"
        Me.DataGridViewTextBoxColumn732.Name = "DataGridViewTextBoxColumn732"
        Me.DataGridViewTextBoxColumn733.DataPropertyName = "MSMOPCreditAmt"
        Me.DataGridViewTextBoxColumn733.HeaderText = "MSMOPCreditAmt"
        Me.DataGridViewTextBoxColumn733.Name = "DataGridViewTextBoxColumn733"
        Me.DataGridViewTextBoxColumn734.DataPropertyName = "MSExtraAccounts"
        Me.DataGridViewTextBoxColumn734.HeaderText = "MSExtraAccounts"
        Me.DataGridViewTextBoxColumn734.Name = "DataGridViewTextBoxColumn734"
        Me.DataGridViewTextBoxColumn735.DataPropertyName = "MSExtraAccDetails"
        Me.DataGridViewTextBoxColumn735.HeaderText = "MSExtraAccDetails"
        Me.DataGridViewTextBoxColumn735.Name = "DataGridViewTextBoxColumn735"
        Me.DataGridViewTextBoxColumn736.DataPropertyName = "MSNarration"
        Me.DataGridViewTextBoxColumn736.HeaderText = "MSNarration"
        Me.DataGridViewTextBoxColumn736.Name = "DataGridViewTextBoxColumn736"
        Me.DataGridViewTextBoxColumn737.DataPropertyName = "MSImportingStatus"
        Me.DataGridViewTextBoxColumn737.HeaderText = "MSImportingStatus"
        Me.DataGridViewTextBoxColumn737.Name = "DataGridViewTextBoxColumn737"
        Me.DataGridViewTextBoxColumn738.DataPropertyName = "MSAmtInwords"
        Me.DataGridViewTextBoxColumn738.HeaderText = "MSAmtInwords"
        Me.DataGridViewTextBoxColumn738.Name = "DataGridViewTextBoxColumn738"
        Me.DataGridViewTextBoxColumn739.DataPropertyName = "MSCollectedAmt"
        Me.DataGridViewTextBoxColumn739.HeaderText = "MSCollectedAmt"
        Me.DataGridViewTextBoxColumn739.Name = "DataGridViewTextBoxColumn739"
        Me.DataGridViewTextBoxColumn740.DataPropertyName = "MSBalanceAmt"
        Me.DataGridViewTextBoxColumn740.HeaderText = "MSBalanceAmt"
        Me.DataGridViewTextBoxColumn740.Name = "DataGridViewTextBoxColumn740"
        Me.DataGridViewTextBoxColumn741.DataPropertyName = "MSExtraAccAmt"
        Me.DataGridViewTextBoxColumn741.HeaderText = "MSExtraAccAmt"
        Me.DataGridViewTextBoxColumn741.Name = "DataGridViewTextBoxColumn741"
        Me.DataGridViewTextBoxColumn742.DataPropertyName = "MSNetMinExtraAcc"
        Me.DataGridViewTextBoxColumn742.HeaderText = "MSNetMinExtraAcc"
        Me.DataGridViewTextBoxColumn742.Name = "DataGridViewTextBoxColumn742"
        Me.DataGridViewTextBoxColumn743.DataPropertyName = "MSDestinationBranch"
        Me.DataGridViewTextBoxColumn743.HeaderText = "MSDestinationBranch"
        Me.DataGridViewTextBoxColumn743.Name = "DataGridViewTextBoxColumn743"
        Me.DataGridViewTextBoxColumn744.DataPropertyName = "MSTransactionBranch"
        Me.DataGridViewTextBoxColumn744.HeaderText = "MSTransactionBranch"
        Me.DataGridViewTextBoxColumn744.Name = "DataGridViewTextBoxColumn744"
        Me.DataGridViewTextBoxColumn745.DataPropertyName = "MSProcessStatus"
        Me.DataGridViewTextBoxColumn745.HeaderText = "MSProcessStatus"
        Me.DataGridViewTextBoxColumn745.Name = "DataGridViewTextBoxColumn745"
        Me.DataGridViewTextBoxColumn746.DataPropertyName = "MSStkLocation"
        Me.DataGridViewTextBoxColumn746.HeaderText = "MSStkLocation"
        Me.DataGridViewTextBoxColumn746.Name = "DataGridViewTextBoxColumn746"
        Me.DataGridViewTextBoxColumn747.DataPropertyName = "MSStkDestLocation"
        Me.DataGridViewTextBoxColumn747.HeaderText = "MSStkDestLocation"
        Me.DataGridViewTextBoxColumn747.Name = "DataGridViewTextBoxColumn747"
        Me.DataGridViewTextBoxColumn748.DataPropertyName = "MSRoud"
        Me.DataGridViewTextBoxColumn748.HeaderText = "MSRoud"
        Me.DataGridViewTextBoxColumn748.Name = "DataGridViewTextBoxColumn748"
        Me.DataGridViewTextBoxColumn749.DataPropertyName = "MSRoudSymbol"
        Me.DataGridViewTextBoxColumn749.HeaderText = "MSRoudSymbol"
        Me.DataGridViewTextBoxColumn749.Name = "DataGridViewTextBoxColumn749"
        Me.MSProjectRef.DataPropertyName = "MSProjectRef"
        Me.MSProjectRef.HeaderText = "MSProjectRef"
        Me.MSProjectRef.Name = "MSProjectRef"
        Me.MSArea.DataPropertyName = "MSArea"
        Me.MSArea.HeaderText = "MSArea"
        Me.MSArea.Name = "MSArea"
        Me.DataGridViewTextBoxColumn750.DataPropertyName = "MSTotalCost"
        Me.DataGridViewTextBoxColumn750.HeaderText = "MSTotalCost"
        Me.DataGridViewTextBoxColumn750.Name = "DataGridViewTextBoxColumn750"
        Me.MSTAXCatShortNo.DataPropertyName = "MSTAXCatShortNo"
        Me.MSTAXCatShortNo.HeaderText = "MSTAXCatShortNo"
        Me.MSTAXCatShortNo.Name = "MSTAXCatShortNo"
        Me.DataGridViewTextBoxColumn751.DataPropertyName = "MSDateTime"
        Me.DataGridViewTextBoxColumn751.HeaderText = "MSDateTime"
        Me.DataGridViewTextBoxColumn751.Name = "DataGridViewTextBoxColumn751"
        Me.MSPartyState.DataPropertyName = "MSPartyState"
        Me.MSPartyState.HeaderText = "MSPartyState"
        Me.MSPartyState.Name = "MSPartyState"
        Me.MSPartyStateCode.DataPropertyName = "MSPartyStateCode"
        Me.MSPartyStateCode.HeaderText = "MSPartyStateCode"
        Me.MSPartyStateCode.Name = "MSPartyStateCode"
        Me.MSGSTTransactonType.DataPropertyName = "MSGSTTransactonType"
        Me.MSGSTTransactonType.HeaderText = "MSGSTTransactonType"
        Me.MSGSTTransactonType.Name = "MSGSTTransactonType"
        Me.MSGSTBusinessType.DataPropertyName = "MSGSTBusinessType"
        Me.MSGSTBusinessType.HeaderText = "MSGSTBusinessType"
        Me.MSGSTBusinessType.Name = "MSGSTBusinessType"
        Me.MSConvCurrencyNM.DataPropertyName = "MSConvCurrencyNM"
        Me.MSConvCurrencyNM.HeaderText = "MSConvCurrencyNM"
        Me.MSConvCurrencyNM.Name = "MSConvCurrencyNM"
        Me.MSConvCurrencyRate.DataPropertyName = "MSConvCurrencyRate"
        Me.MSConvCurrencyRate.HeaderText = "MSConvCurrencyRate"
        Me.MSConvCurrencyRate.Name = "MSConvCurrencyRate"
        Me.MSConvPriceTotal.DataPropertyName = "MSConvPriceTotal"
        Me.MSConvPriceTotal.HeaderText = "MSConvPriceTotal"
        Me.MSConvPriceTotal.Name = "MSConvPriceTotal"
        Me.MSConvDiscTotal.DataPropertyName = "MSConvDiscTotal"
        Me.MSConvDiscTotal.HeaderText = "MSConvDiscTotal"
        Me.MSConvDiscTotal.Name = "MSConvDiscTotal"
        Me.MSConvNetPriceTotal.DataPropertyName = "MSConvNetPriceTotal"
        Me.MSConvNetPriceTotal.HeaderText = "MSConvNetPriceTotal"
        Me.MSConvNetPriceTotal.Name = "MSConvNetPriceTotal"
        Me.MSConvTaxTotal.DataPropertyName = "MSConvTaxTotal"
        Me.MSConvTaxTotal.HeaderText = "MSConvTaxTotal"
        Me.MSConvTaxTotal.Name = "MSConvTaxTotal"
        Me.MSConvNetTotal.DataPropertyName = "MSConvNetTotal"
        Me.MSConvNetTotal.HeaderText = "MSConvNetTotal"
        Me.MSConvNetTotal.Name = "MSConvNetTotal"
        Me.MSConvInwords.DataPropertyName = "MSConvInwords"
        Me.MSConvInwords.HeaderText = "MSConvInwords"
        Me.MSConvInwords.Name = "MSConvInwords"
        Me.DataGridViewTextBoxColumn752.DataPropertyName = "MDueDate"
        Me.DataGridViewTextBoxColumn752.HeaderText = "MDueDate"
        Me.DataGridViewTextBoxColumn752.Name = "DataGridViewTextBoxColumn752"
        Me.MSRef1.DataPropertyName = "MSRef1"
        Me.MSRef1.HeaderText = "MSRef1"
        Me.MSRef1.Name = "MSRef1"
        Me.MSRef2.DataPropertyName = "MSRef2"
        Me.MSRef2.HeaderText = "MSRef2"
        Me.MSRef2.Name = "MSRef2"
        Me.MSRef3.DataPropertyName = "MSRef3"
        Me.MSRef3.HeaderText = "MSRef3"
        Me.MSRef3.Name = "MSRef3"
        Me.MSRef4.DataPropertyName = "MSRef4"
        Me.MSRef4.HeaderText = "MSRef4"
        Me.MSRef4.Name = "MSRef4"
        Me.MSRef5.DataPropertyName = "MSRef5"
        Me.MSRef5.HeaderText = "MSRef5"
        Me.MSRef5.Name = "MSRef5"
        Me.MSRef6.DataPropertyName = "MSRef6"
        Me.MSRef6.HeaderText = "MSRef6"
        Me.MSRef6.Name = "MSRef6"
        Me.MSRef7.DataPropertyName = "MSRef7"
        Me.MSRef7.HeaderText = "MSRef7"
        Me.MSRef7.Name = "MSRef7"
        Me.MSRef8.DataPropertyName = "MSRef8"
        Me.MSRef8.HeaderText = "MSRef8"
        Me.MSRef8.Name = "MSRef8"
        Me.MSRef9.DataPropertyName = "MSRef9"
        Me.MSRef9.HeaderText = "MSRef9"
        Me.MSRef9.Name = "MSRef9"
        Me.MSRef10.DataPropertyName = "MSRef10"
        Me.MSRef10.HeaderText = "MSRef10"
        Me.MSRef10.Name = "MSRef10"
        Me.MSNonTaxableValue.DataPropertyName = "MSNonTaxableValue"
        Me.MSNonTaxableValue.HeaderText = "MSNonTaxableValue"
        Me.MSNonTaxableValue.Name = "MSNonTaxableValue"
        Me.MSPartyMob.DataPropertyName = "MSPartyMob"
        Me.MSPartyMob.HeaderText = "MSPartyMob"
        Me.MSPartyMob.Name = "MSPartyMob"
        Me.MSPartyAddress.DataPropertyName = "MSPartyAddress"
        Me.MSPartyAddress.HeaderText = "MSPartyAddress"
        Me.MSPartyAddress.Name = "MSPartyAddress"
        Me.MSOrderType.DataPropertyName = "MSOrderType"
        Me.MSOrderType.HeaderText = "MSOrderType"
        Me.MSOrderType.Name = "MSOrderType"
        Me.DataGridViewTextBoxColumn753.DataPropertyName = "MSOrderRef"
        Me.DataGridViewTextBoxColumn753.HeaderText = "MSOrderRef"
        Me.DataGridViewTextBoxColumn753.Name = "DataGridViewTextBoxColumn753"
        Me.MSProfitPer.DataPropertyName = "MSProfitPer"
        Me.MSProfitPer.HeaderText = "MSProfitPer"
        Me.MSProfitPer.Name = "MSProfitPer"
        Me.MSShift.DataPropertyName = "MSShift"
        Me.MSShift.HeaderText = "MSShift"
        Me.MSShift.Name = "MSShift"
        Me.MSFreeQty.DataPropertyName = "MSFreeQty"
        Me.MSFreeQty.HeaderText = "MSFreeQty"
        Me.MSFreeQty.Name = "MSFreeQty"
        Me.MSFreeAmt.DataPropertyName = "MSFreeAmt"
        Me.MSFreeAmt.HeaderText = "MSFreeAmt"
        Me.MSFreeAmt.Name = "MSFreeAmt"
        Me.MSOrderID.DataPropertyName = "MSOrderID"
        Me.MSOrderID.HeaderText = "MSOrderID"
        Me.MSOrderID.Name = "MSOrderID"
        Me.MSTaxCalculationMode.DataPropertyName = "MSTaxCalculationMode"
        Me.MSTaxCalculationMode.HeaderText = "MSTaxCalculationMode"
        Me.MSTaxCalculationMode.Name = "MSTaxCalculationMode"
        Me.MSCustomsDate.DataPropertyName = "MSCustomsDate"
        Me.MSCustomsDate.HeaderText = "MSCustomsDate"
        Me.MSCustomsDate.Name = "MSCustomsDate"
        Me.MSCustomsDocNo.DataPropertyName = "MSCustomsDocNo"
        Me.MSCustomsDocNo.HeaderText = "MSCustomsDocNo"
        Me.MSCustomsDocNo.Name = "MSCustomsDocNo"
        Me.MSCustomsCurrency.DataPropertyName = "MSCustomsCurrency"
        Me.MSCustomsCurrency.HeaderText = "MSCustomsCurrency"
        Me.MSCustomsCurrency.Name = "MSCustomsCurrency"
        Me.MSCustomsBillAmt.DataPropertyName = "MSCustomsBillAmt"
        Me.MSCustomsBillAmt.HeaderText = "MSCustomsBillAmt"
        Me.MSCustomsBillAmt.Name = "MSCustomsBillAmt"
        Me.MSCustomsCIFValue.DataPropertyName = "MSCustomsCIFValue"
        Me.MSCustomsCIFValue.HeaderText = "MSCustomsCIFValue"
        Me.MSCustomsCIFValue.Name = "MSCustomsCIFValue"
        Me.MSCustomsDuty.DataPropertyName = "MSCustomsDuty"
        Me.MSCustomsDuty.HeaderText = "MSCustomsDuty"
        Me.MSCustomsDuty.Name = "MSCustomsDuty"
        Me.MSCustomsTaxable.DataPropertyName = "MSCustomsTaxable"
        Me.MSCustomsTaxable.HeaderText = "MSCustomsTaxable"
        Me.MSCustomsTaxable.Name = "MSCustomsTaxable"
        Me.MSCustomsVAT.DataPropertyName = "MSCustomsVAT"
        Me.MSCustomsVAT.HeaderText = "MSCustomsVAT"
        Me.MSCustomsVAT.Name = "MSCustomsVAT"
        Me.MSCustomsOtherCharges.DataPropertyName = "MSCustomsOtherCharges"
        Me.MSCustomsOtherCharges.HeaderText = "MSCustomsOtherCharges"
        Me.MSCustomsOtherCharges.Name = "MSCustomsOtherCharges"
        Me.MSCustomsDefinite.DataPropertyName = "MSCustomsDefinite"
        Me.MSCustomsDefinite.HeaderText = "MSCustomsDefinite"
        Me.MSCustomsDefinite.Name = "MSCustomsDefinite"
        Me.MSCustomsMOP.DataPropertyName = "MSCustomsMOP"
        Me.MSCustomsMOP.HeaderText = "MSCustomsMOP"
        Me.MSCustomsMOP.Name = "MSCustomsMOP"
        Me.MSTotalLastCost.DataPropertyName = "MSTotalLastCost"
        Me.MSTotalLastCost.HeaderText = "MSTotalLastCost"
        Me.MSTotalLastCost.Name = "MSTotalLastCost"
        Me.MSTotalAverageCost.DataPropertyName = "MSTotalAverageCost"
        Me.MSTotalAverageCost.HeaderText = "MSTotalAverageCost"
        Me.MSTotalAverageCost.Name = "MSTotalAverageCost"
        Me.MSTotalLandingCost.DataPropertyName = "MSTotalLandingCost"
        Me.MSTotalLandingCost.HeaderText = "MSTotalLandingCost"
        Me.MSTotalLandingCost.Name = "MSTotalLandingCost"
        Me.DataGridViewTextBoxColumn754.DataPropertyName = "MSWIPRef"
        Me.DataGridViewTextBoxColumn754.HeaderText = "MSWIPRef"
        Me.DataGridViewTextBoxColumn754.Name = "DataGridViewTextBoxColumn754"
        Me.DataGridViewTextBoxColumn755.DataPropertyName = "MSEmployeeMob"
        Me.DataGridViewTextBoxColumn755.HeaderText = "MSEmployeeMob"
        Me.DataGridViewTextBoxColumn755.Name = "DataGridViewTextBoxColumn755"
        Me.DataGridViewTextBoxColumn756.DataPropertyName = "MSRefImageURL1"
        Me.DataGridViewTextBoxColumn756.HeaderText = "MSRefImageURL1"
        Me.DataGridViewTextBoxColumn756.Name = "DataGridViewTextBoxColumn756"
        Me.DataGridViewImageColumn502.DataPropertyName = "MSRefImage1"
        Me.DataGridViewImageColumn502.HeaderText = "MSRefImage1"
        Me.DataGridViewImageColumn502.Name = "DataGridViewImageColumn502"
        Me.DataGridViewTextBoxColumn757.DataPropertyName = "MSRefImageURL2"
        Me.DataGridViewTextBoxColumn757.HeaderText = "MSRefImageURL2"
        Me.DataGridViewTextBoxColumn757.Name = "DataGridViewTextBoxColumn757"
        Me.DataGridViewImageColumn503.DataPropertyName = "MSRefImage2"
        Me.DataGridViewImageColumn503.HeaderText = "MSRefImage2"
        Me.DataGridViewImageColumn503.Name = "DataGridViewImageColumn503"
        Me.DataGridViewTextBoxColumn758.DataPropertyName = "MSRefImageURL3"
        Me.DataGridViewTextBoxColumn758.HeaderText = "MSRefImageURL3"
        Me.DataGridViewTextBoxColumn758.Name = "DataGridViewTextBoxColumn758"
        Me.DataGridViewImageColumn504.DataPropertyName = "MSRefImage3"
        Me.DataGridViewImageColumn504.HeaderText = "MSRefImage3"
        Me.DataGridViewImageColumn504.Name = "DataGridViewImageColumn504"
        Me.DataGridViewTextBoxColumn759.DataPropertyName = "MSRefImageURL4"
        Me.DataGridViewTextBoxColumn759.HeaderText = "MSRefImageURL4"
        Me.DataGridViewTextBoxColumn759.Name = "DataGridViewTextBoxColumn759"
        Me.DataGridViewImageColumn505.DataPropertyName = "MSRefImage4"
        Me.DataGridViewImageColumn505.HeaderText = "MSRefImage4"
        Me.DataGridViewImageColumn505.Name = "DataGridViewImageColumn505"
        Me.DataGridViewTextBoxColumn760.DataPropertyName = "MSRefImageURL5"
        Me.DataGridViewTextBoxColumn760.HeaderText = "MSRefImageURL5"
        Me.DataGridViewTextBoxColumn760.Name = "DataGridViewTextBoxColumn760"
        Me.DataGridViewImageColumn506.DataPropertyName = "MSRefImage5"
        Me.DataGridViewImageColumn506.HeaderText = "MSRefImage5"
        Me.DataGridViewImageColumn506.Name = "DataGridViewImageColumn506"
        Me.DataGridViewTextBoxColumn761.DataPropertyName = "MSRefImageURL6"
        Me.DataGridViewTextBoxColumn761.HeaderText = "MSRefImageURL6"
        Me.DataGridViewTextBoxColumn761.Name = "DataGridViewTextBoxColumn761"
        Me.DataGridViewImageColumn507.DataPropertyName = "MSRefImage6"
        Me.DataGridViewImageColumn507.HeaderText = "MSRefImage6"
        Me.DataGridViewImageColumn507.Name = "DataGridViewImageColumn507"
        Me.IsOpenVoucher.DataPropertyName = "IsOpenVoucher"
        Me.IsOpenVoucher.HeaderText = "IsOpenVoucher"
        Me.IsOpenVoucher.Name = "IsOpenVoucher"
        Me.OpenVoucherPCName.DataPropertyName = "OpenVoucherPCName"
        Me.OpenVoucherPCName.HeaderText = "OpenVoucherPCName"
        Me.OpenVoucherPCName.Name = "OpenVoucherPCName"
        '
        'UsrPrmissDataGridView
        '
        Me.UsrPrmissDataGridView.AllowUserToAddRows = False
        Me.UsrPrmissDataGridView.AutoGenerateColumns = False
        Me.UsrPrmissDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.UsrPrmissDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn762, Me.DataGridViewTextBoxColumn763, Me.DataGridViewTextBoxColumn764, Me.DataGridViewTextBoxColumn765, Me.DataGridViewTextBoxColumn766, Me.DataGridViewTextBoxColumn767, Me.DataGridViewTextBoxColumn768, Me.DataGridViewTextBoxColumn769, Me.DataGridViewTextBoxColumn770, Me.DataGridViewTextBoxColumn771, Me.DataGridViewTextBoxColumn772, Me.DataGridViewTextBoxColumn773, Me.DataGridViewTextBoxColumn774, Me.DataGridViewTextBoxColumn775, Me.DataGridViewTextBoxColumn776, Me.DataGridViewTextBoxColumn777, Me.DataGridViewTextBoxColumn778, Me.DataGridViewTextBoxColumn779, Me.DataGridViewTextBoxColumn780, Me.DataGridViewTextBoxColumn781, Me.DataGridViewTextBoxColumn782})
        Me.UsrPrmissDataGridView.DataSource = Me.UsrPrmissBindingSource
        Me.DataGridViewTextBoxColumn762.DataPropertyName = "PrmID"
        Me.DataGridViewTextBoxColumn762.HeaderText = "PrmID"
        Me.DataGridViewTextBoxColumn762.Name = "DataGridViewTextBoxColumn762"
        Me.DataGridViewTextBoxColumn763.DataPropertyName = "PerUserName"
        Me.DataGridViewTextBoxColumn763.HeaderText = "PerUserName"
        Me.DataGridViewTextBoxColumn763.Name = "DataGridViewTextBoxColumn763"
        Me.DataGridViewTextBoxColumn764.DataPropertyName = "PView"
        Me.DataGridViewTextBoxColumn764.HeaderText = "PView"
        Me.DataGridViewTextBoxColumn764.Name = "DataGridViewTextBoxColumn764"
        Me.DataGridViewTextBoxColumn765.DataPropertyName = "PNew"
        Me.DataGridViewTextBoxColumn765.HeaderText = "PNew"
        Me.DataGridViewTextBoxColumn765.Name = "DataGridViewTextBoxColumn765"
        Me.DataGridViewTextBoxColumn766.DataPropertyName = "PEdit"
        Me.DataGridViewTextBoxColumn766.HeaderText = "PEdit"
        Me.DataGridViewTextBoxColumn766.Name = "DataGridViewTextBoxColumn766"
        Me.DataGridViewTextBoxColumn767.DataPropertyName = "PDelete"
        Me.DataGridViewTextBoxColumn767.HeaderText = "PDelete"
        Me.DataGridViewTextBoxColumn767.Name = "DataGridViewTextBoxColumn767"
        Me.DataGridViewTextBoxColumn768.DataPropertyName = "PViewPrevious"
        Me.DataGridViewTextBoxColumn768.HeaderText = "PViewPrevious"
        Me.DataGridViewTextBoxColumn768.Name = "DataGridViewTextBoxColumn768"
        Me.DataGridViewTextBoxColumn769.DataPropertyName = "PPrint"
        Me.DataGridViewTextBoxColumn769.HeaderText = "PPrint"
        Me.DataGridViewTextBoxColumn769.Name = "DataGridViewTextBoxColumn769"
        Me.DataGridViewTextBoxColumn770.DataPropertyName = "POptions"
        Me.DataGridViewTextBoxColumn770.HeaderText = "POptions"
        Me.DataGridViewTextBoxColumn770.Name = "DataGridViewTextBoxColumn770"
        Me.DataGridViewTextBoxColumn771.DataPropertyName = "PImport"
        Me.DataGridViewTextBoxColumn771.HeaderText = "PImport"
        Me.DataGridViewTextBoxColumn771.Name = "DataGridViewTextBoxColumn771"
        Me.DataGridViewTextBoxColumn772.DataPropertyName = "PAttach"
        Me.DataGridViewTextBoxColumn772.HeaderText = "PAttach"
        Me.DataGridViewTextBoxColumn772.Name = "DataGridViewTextBoxColumn772"
        Me.DataGridViewTextBoxColumn773.DataPropertyName = "PExtraAcc"
        Me.DataGridViewTextBoxColumn773.HeaderText = "PExtraAcc"
        Me.DataGridViewTextBoxColumn773.Name = "DataGridViewTextBoxColumn773"
        Me.DataGridViewTextBoxColumn774.DataPropertyName = "PShowProfit"
        Me.DataGridViewTextBoxColumn774.HeaderText = "PShowProfit"
        Me.DataGridViewTextBoxColumn774.Name = "DataGridViewTextBoxColumn774"
        Me.DataGridViewTextBoxColumn775.DataPropertyName = "PBillWiseSettle"
        Me.DataGridViewTextBoxColumn775.HeaderText = "PBillWiseSettle"
        Me.DataGridViewTextBoxColumn775.Name = "DataGridViewTextBoxColumn775"
        Me.DataGridViewTextBoxColumn776.DataPropertyName = "PDateEdit"
        Me.DataGridViewTextBoxColumn776.HeaderText = "PDateEdit"
        Me.DataGridViewTextBoxColumn776.Name = "DataGridViewTextBoxColumn776"
        Me.DataGridViewTextBoxColumn777.DataPropertyName = "PItemDiscPer"
        Me.DataGridViewTextBoxColumn777.HeaderText = "PItemDiscPer"
        Me.DataGridViewTextBoxColumn777.Name = "DataGridViewTextBoxColumn777"
        Me.DataGridViewTextBoxColumn778.DataPropertyName = "PItemDiscAmt"
        Me.DataGridViewTextBoxColumn778.HeaderText = "PItemDiscAmt"
        Me.DataGridViewTextBoxColumn778.Name = "DataGridViewTextBoxColumn778"
        Me.DataGridViewTextBoxColumn779.DataPropertyName = "PBillDiscAmt"
        Me.DataGridViewTextBoxColumn779.HeaderText = "PBillDiscAmt"
        Me.DataGridViewTextBoxColumn779.Name = "DataGridViewTextBoxColumn779"
        Me.DataGridViewTextBoxColumn780.DataPropertyName = "PBillDiscPer"
        Me.DataGridViewTextBoxColumn780.HeaderText = "PBillDiscPer"
        Me.DataGridViewTextBoxColumn780.Name = "DataGridViewTextBoxColumn780"
        Me.DataGridViewTextBoxColumn781.DataPropertyName = "PVoucher"
        Me.DataGridViewTextBoxColumn781.HeaderText = "PVoucher"
        Me.DataGridViewTextBoxColumn781.Name = "DataGridViewTextBoxColumn781"
        Me.DataGridViewTextBoxColumn782.DataPropertyName = "PerType"
        Me.DataGridViewTextBoxColumn782.HeaderText = "PerType"
        Me.DataGridViewTextBoxColumn782.Name = "DataGridViewTextBoxColumn782"
        '
        'LedgerVoucherTBLDataGridView
        '
        Me.LedgerVoucherTBLDataGridView.AllowUserToAddRows = False
        Me.LedgerVoucherTBLDataGridView.AutoGenerateColumns = False
        Me.LedgerVoucherTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerVoucherTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn783, Me.DataGridViewTextBoxColumn784, Me.DataGridViewTextBoxColumn785, Me.DataGridViewTextBoxColumn786, Me.DataGridViewTextBoxColumn787, Me.DataGridViewTextBoxColumn788, Me.DataGridViewTextBoxColumn789, Me.LedSinSno, Me.DataGridViewTextBoxColumn790, Me.DataGridViewTextBoxColumn791, Me.DataGridViewTextBoxColumn792, Me.DataGridViewTextBoxColumn793, Me.DataGridViewTextBoxColumn794, Me.DataGridViewTextBoxColumn795, Me.DataGridViewTextBoxColumn796, Me.DataGridViewTextBoxColumn797, Me.LedSingGroupLed2, Me.LedSingUnderLed2, Me.LedSingChqNo, Me.LedSinExtraAccCalc})
        Me.LedgerVoucherTBLDataGridView.DataSource = Me.LedgerVoucherTBLBindingSource
        Me.DataGridViewTextBoxColumn783.DataPropertyName = "LedSinID"
        Me.DataGridViewTextBoxColumn783.HeaderText = "LedSinID"
        Me.DataGridViewTextBoxColumn783.Name = "DataGridViewTextBoxColumn783"
        Me.DataGridViewTextBoxColumn784.DataPropertyName = "LedSinVoucherName"
        Me.DataGridViewTextBoxColumn784.HeaderText = "LedSinVoucherName"
        Me.DataGridViewTextBoxColumn784.Name = "DataGridViewTextBoxColumn784"
        Me.DataGridViewTextBoxColumn785.DataPropertyName = "LedSinVoucherType"
        Me.DataGridViewTextBoxColumn785.HeaderText = "LedSinVoucherType"
        Me.DataGridViewTextBoxColumn785.Name = "DataGridViewTextBoxColumn785"
        Me.DataGridViewTextBoxColumn786.DataPropertyName = "LedSinBranch"
        Me.DataGridViewTextBoxColumn786.HeaderText = "LedSinBranch"
        Me.DataGridViewTextBoxColumn786.Name = "DataGridViewTextBoxColumn786"
        Me.DataGridViewTextBoxColumn787.DataPropertyName = "LedSinVoucherNo"
        Me.DataGridViewTextBoxColumn787.HeaderText = "LedSinVoucherNo"
        Me.DataGridViewTextBoxColumn787.Name = "DataGridViewTextBoxColumn787"
        Me.DataGridViewTextBoxColumn788.DataPropertyName = "LedSinVoucherDate"
        Me.DataGridViewTextBoxColumn788.HeaderText = "LedSinVoucherDate"
        Me.DataGridViewTextBoxColumn788.Name = "DataGridViewTextBoxColumn788"
        Me.DataGridViewTextBoxColumn789.DataPropertyName = "LedSinPosingDate"
        Me.DataGridViewTextBoxColumn789.HeaderText = "LedSinPosingDate"
        Me.DataGridViewTextBoxColumn789.Name = "DataGridViewTextBoxColumn789"
        Me.LedSinSno.DataPropertyName = "LedSinSno"
        Me.LedSinSno.HeaderText = "LedSinSno"
        Me.LedSinSno.Name = "LedSinSno"
        Me.DataGridViewTextBoxColumn790.DataPropertyName = "LedSinDebitLedger"
        Me.DataGridViewTextBoxColumn790.HeaderText = "LedSinDebitLedger"
        Me.DataGridViewTextBoxColumn790.Name = "DataGridViewTextBoxColumn790"
        Me.DataGridViewTextBoxColumn791.DataPropertyName = "LedSinCreditLedger"
        Me.DataGridViewTextBoxColumn791.HeaderText = "LedSinCreditLedger"
        Me.DataGridViewTextBoxColumn791.Name = "DataGridViewTextBoxColumn791"
        Me.DataGridViewTextBoxColumn792.DataPropertyName = "LedSinGroup"
        Me.DataGridViewTextBoxColumn792.HeaderText = "LedSinGroup"
        Me.DataGridViewTextBoxColumn792.Name = "DataGridViewTextBoxColumn792"
        Me.DataGridViewTextBoxColumn793.DataPropertyName = "LedSinUnder"
        Me.DataGridViewTextBoxColumn793.HeaderText = "LedSinUnder"
        Me.DataGridViewTextBoxColumn793.Name = "DataGridViewTextBoxColumn793"
        Me.DataGridViewTextBoxColumn794.DataPropertyName = "LedSinNarration"
        Me.DataGridViewTextBoxColumn794.HeaderText = "LedSinNarration"
        Me.DataGridViewTextBoxColumn794.Name = "DataGridViewTextBoxColumn794"
        Me.DataGridViewTextBoxColumn795.DataPropertyName = "LedSinAmount"
        Me.DataGridViewTextBoxColumn795.HeaderText = "LedSinAmount"
        Me.DataGridViewTextBoxColumn795.Name = "DataGridViewTextBoxColumn795"
        Me.DataGridViewTextBoxColumn796.DataPropertyName = "LedSinInwords"
        Me.DataGridViewTextBoxColumn796.HeaderText = "LedSinInwords"
        Me.DataGridViewTextBoxColumn796.Name = "DataGridViewTextBoxColumn796"
        Me.DataGridViewTextBoxColumn797.DataPropertyName = "LedSinUser"
        Me.DataGridViewTextBoxColumn797.HeaderText = "LedSinUser"
        Me.DataGridViewTextBoxColumn797.Name = "DataGridViewTextBoxColumn797"
        Me.LedSingGroupLed2.DataPropertyName = "LedSingGroupLed2"
        Me.LedSingGroupLed2.HeaderText = "LedSingGroupLed2"
        Me.LedSingGroupLed2.Name = "LedSingGroupLed2"
        Me.LedSingUnderLed2.DataPropertyName = "LedSingUnderLed2"
        Me.LedSingUnderLed2.HeaderText = "LedSingUnderLed2"
        Me.LedSingUnderLed2.Name = "LedSingUnderLed2"
        Me.LedSingChqNo.DataPropertyName = "LedSingChqNo"
        Me.LedSingChqNo.HeaderText = "LedSingChqNo"
        Me.LedSingChqNo.Name = "LedSingChqNo"
        Me.LedSinExtraAccCalc.DataPropertyName = "LedSinExtraAccCalc"
        Me.LedSinExtraAccCalc.HeaderText = "LedSinExtraAccCalc"
        Me.LedSinExtraAccCalc.Name = "LedSinExtraAccCalc"
        Me.LedSinExtraAccCalc.TrueValue = "YES"
        Me.LedSinExtraAccCalc.FalseValue = "NO"
        '
        'LedgerMainTBLDataGridView
        '
        Me.LedgerMainTBLDataGridView.AllowUserToAddRows = False
        Me.LedgerMainTBLDataGridView.AutoGenerateColumns = False
        Me.LedgerMainTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerMainTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn798, Me.DataGridViewTextBoxColumn799, Me.DataGridViewTextBoxColumn800, Me.DataGridViewTextBoxColumn801, Me.DataGridViewTextBoxColumn802, Me.DataGridViewTextBoxColumn803, Me.DataGridViewTextBoxColumn804, Me.DataGridViewTextBoxColumn805, Me.DataGridViewTextBoxColumn806, Me.DataGridViewTextBoxColumn807, Me.DataGridViewTextBoxColumn808, Me.DataGridViewTextBoxColumn809, Me.DataGridViewTextBoxColumn810, Me.DataGridViewTextBoxColumn811, Me.DataGridViewTextBoxColumn812, Me.DataGridViewTextBoxColumn813, Me.DataGridViewTextBoxColumn814, Me.DataGridViewTextBoxColumn815, Me.DataGridViewTextBoxColumn816, Me.DataGridViewTextBoxColumn817, Me.DataGridViewTextBoxColumn818, Me.DataGridViewTextBoxColumn819, Me.DataGridViewTextBoxColumn820, Me.DataGridViewTextBoxColumn821, Me.DataGridViewTextBoxColumn822, Me.DataGridViewTextBoxColumn823, Me.DataGridViewTextBoxColumn824, Me.DataGridViewTextBoxColumn825, Me.DataGridViewTextBoxColumn826, Me.DataGridViewTextBoxColumn827, Me.DataGridViewTextBoxColumn828, Me.DataGridViewTextBoxColumn829, Me.DataGridViewTextBoxColumn830, Me.DataGridViewTextBoxColumn831, Me.DataGridViewTextBoxColumn832})
        Me.LedgerMainTBLDataGridView.DataSource = Me.LedgerMainTBLBindingSource
        Me.DataGridViewTextBoxColumn798.DataPropertyName = "LedID"
        Me.DataGridViewTextBoxColumn798.HeaderText = "LedID"
        Me.DataGridViewTextBoxColumn798.Name = "DataGridViewTextBoxColumn798"
        Me.DataGridViewTextBoxColumn799.DataPropertyName = "LedVoucherName"
        Me.DataGridViewTextBoxColumn799.HeaderText = "LedVoucherName"
        Me.DataGridViewTextBoxColumn799.Name = "DataGridViewTextBoxColumn799"
        Me.DataGridViewTextBoxColumn800.DataPropertyName = "LedVoucherType"
        Me.DataGridViewTextBoxColumn800.HeaderText = "LedVoucherType"
        Me.DataGridViewTextBoxColumn800.Name = "DataGridViewTextBoxColumn800"
        Me.DataGridViewTextBoxColumn801.DataPropertyName = "LedBranch"
        Me.DataGridViewTextBoxColumn801.HeaderText = "LedBranch"
        Me.DataGridViewTextBoxColumn801.Name = "DataGridViewTextBoxColumn801"
        Me.DataGridViewTextBoxColumn802.DataPropertyName = "LedDate"
        Me.DataGridViewTextBoxColumn802.HeaderText = "LedDate"
        Me.DataGridViewTextBoxColumn802.Name = "DataGridViewTextBoxColumn802"
        Me.DataGridViewTextBoxColumn803.DataPropertyName = "LedVoucherNumber"
        Me.DataGridViewTextBoxColumn803.HeaderText = "LedVoucherNumber"
        Me.DataGridViewTextBoxColumn803.Name = "DataGridViewTextBoxColumn803"
        Me.DataGridViewTextBoxColumn804.DataPropertyName = "LedSNo"
        Me.DataGridViewTextBoxColumn804.HeaderText = "LedSNo"
        Me.DataGridViewTextBoxColumn804.Name = "DataGridViewTextBoxColumn804"
        Me.DataGridViewTextBoxColumn805.DataPropertyName = "LedLedgerName"
        Me.DataGridViewTextBoxColumn805.HeaderText = "LedLedgerName"
        Me.DataGridViewTextBoxColumn805.Name = "DataGridViewTextBoxColumn805"
        Me.DataGridViewTextBoxColumn806.DataPropertyName = "LedDr"
        Me.DataGridViewTextBoxColumn806.HeaderText = "LedDr"
        Me.DataGridViewTextBoxColumn806.Name = "DataGridViewTextBoxColumn806"
        Me.DataGridViewTextBoxColumn807.DataPropertyName = "LedCr"
        Me.DataGridViewTextBoxColumn807.HeaderText = "LedCr"
        Me.DataGridViewTextBoxColumn807.Name = "DataGridViewTextBoxColumn807"
        Me.DataGridViewTextBoxColumn808.DataPropertyName = "LedBalance"
        Me.DataGridViewTextBoxColumn808.HeaderText = "LedBalance"
        Me.DataGridViewTextBoxColumn808.Name = "DataGridViewTextBoxColumn808"
        Me.DataGridViewTextBoxColumn809.DataPropertyName = "LedNarration"
        Me.DataGridViewTextBoxColumn809.HeaderText = "LedNarration"
        Me.DataGridViewTextBoxColumn809.Name = "DataGridViewTextBoxColumn809"
        Me.DataGridViewTextBoxColumn810.DataPropertyName = "LedInwords"
        Me.DataGridViewTextBoxColumn810.HeaderText = "LedInwords"
        Me.DataGridViewTextBoxColumn810.Name = "DataGridViewTextBoxColumn810"
        Me.DataGridViewTextBoxColumn811.DataPropertyName = "LedGroup"
        Me.DataGridViewTextBoxColumn811.HeaderText = "LedGroup"
        Me.DataGridViewTextBoxColumn811.Name = "DataGridViewTextBoxColumn811"
        Me.DataGridViewTextBoxColumn812.DataPropertyName = "LedUnder"
        Me.DataGridViewTextBoxColumn812.HeaderText = "LedUnder"
        Me.DataGridViewTextBoxColumn812.Name = "DataGridViewTextBoxColumn812"
        Me.DataGridViewTextBoxColumn813.DataPropertyName = "LedSettledAmt"
        Me.DataGridViewTextBoxColumn813.HeaderText = "LedSettledAmt"
        Me.DataGridViewTextBoxColumn813.Name = "DataGridViewTextBoxColumn813"
        Me.DataGridViewTextBoxColumn814.DataPropertyName = "LedBalanceAmt"
        Me.DataGridViewTextBoxColumn814.HeaderText = "LedBalanceAmt"
        Me.DataGridViewTextBoxColumn814.Name = "DataGridViewTextBoxColumn814"
        Me.DataGridViewTextBoxColumn815.DataPropertyName = "LedStatus"
        Me.DataGridViewTextBoxColumn815.HeaderText = "LedStatus"
        Me.DataGridViewTextBoxColumn815.Name = "DataGridViewTextBoxColumn815"
        Me.DataGridViewTextBoxColumn816.DataPropertyName = "LedUser"
        Me.DataGridViewTextBoxColumn816.HeaderText = "LedUser"
        Me.DataGridViewTextBoxColumn816.Name = "DataGridViewTextBoxColumn816"
        Me.DataGridViewTextBoxColumn817.DataPropertyName = "LedBank"
        Me.DataGridViewTextBoxColumn817.HeaderText = "LedBank"
        Me.DataGridViewTextBoxColumn817.Name = "DataGridViewTextBoxColumn817"
        Me.DataGridViewTextBoxColumn818.DataPropertyName = "LedChqNo"
        Me.DataGridViewTextBoxColumn818.HeaderText = "LedChqNo"
        Me.DataGridViewTextBoxColumn818.Name = "DataGridViewTextBoxColumn818"
        Me.DataGridViewTextBoxColumn819.DataPropertyName = "LedChqDate"
        Me.DataGridViewTextBoxColumn819.HeaderText = "LedChqDate"
        Me.DataGridViewTextBoxColumn819.Name = "DataGridViewTextBoxColumn819"
        Me.DataGridViewTextBoxColumn820.DataPropertyName = "LedReconDate"
        Me.DataGridViewTextBoxColumn820.HeaderText = "LedReconDate"
        Me.DataGridViewTextBoxColumn820.Name = "DataGridViewTextBoxColumn820"
        Me.DataGridViewTextBoxColumn821.DataPropertyName = "LedReconStatus"
        Me.DataGridViewTextBoxColumn821.HeaderText = "LedReconStatus"
        Me.DataGridViewTextBoxColumn821.Name = "DataGridViewTextBoxColumn821"
        Me.DataGridViewTextBoxColumn822.DataPropertyName = "LedReconDescription"
        Me.DataGridViewTextBoxColumn822.HeaderText = "LedReconDescription"
        Me.DataGridViewTextBoxColumn822.Name = "DataGridViewTextBoxColumn822"
        Me.DataGridViewTextBoxColumn823.DataPropertyName = "LedIdendify"
        Me.DataGridViewTextBoxColumn823.HeaderText = "LedIdendify"
        Me.DataGridViewTextBoxColumn823.Name = "DataGridViewTextBoxColumn823"
        Me.DataGridViewTextBoxColumn824.DataPropertyName = "Ledger2"
        Me.DataGridViewTextBoxColumn824.HeaderText = "Ledger2"
        Me.DataGridViewTextBoxColumn824.Name = "DataGridViewTextBoxColumn824"
        Me.DataGridViewTextBoxColumn825.DataPropertyName = "SettledVoucher"
        Me.DataGridViewTextBoxColumn825.HeaderText = "SettledVoucher"
        Me.DataGridViewTextBoxColumn825.Name = "DataGridViewTextBoxColumn825"
        Me.DataGridViewTextBoxColumn826.DataPropertyName = "SettledVoucherNo"
        Me.DataGridViewTextBoxColumn826.HeaderText = "SettledVoucherNo"
        Me.DataGridViewTextBoxColumn826.Name = "DataGridViewTextBoxColumn826"
        Me.DataGridViewTextBoxColumn827.DataPropertyName = "LedEmployee"
        Me.DataGridViewTextBoxColumn827.HeaderText = "LedEmployee"
        Me.DataGridViewTextBoxColumn827.Name = "DataGridViewTextBoxColumn827"
        Me.DataGridViewTextBoxColumn828.DataPropertyName = "LedOverdueDays"
        Me.DataGridViewTextBoxColumn828.HeaderText = "LedOverdueDays"
        Me.DataGridViewTextBoxColumn828.Name = "DataGridViewTextBoxColumn828"
        Me.DataGridViewTextBoxColumn829.DataPropertyName = "LedDueDate"
        Me.DataGridViewTextBoxColumn829.HeaderText = "LedDueDate"
        Me.DataGridViewTextBoxColumn829.Name = "DataGridViewTextBoxColumn829"
        Me.DataGridViewTextBoxColumn830.DataPropertyName = "SourceBranch"
        Me.DataGridViewTextBoxColumn830.HeaderText = "SourceBranch"
        Me.DataGridViewTextBoxColumn830.Name = "DataGridViewTextBoxColumn830"
        Me.DataGridViewTextBoxColumn831.DataPropertyName = "DestinationBranch"
        Me.DataGridViewTextBoxColumn831.HeaderText = "DestinationBranch"
        Me.DataGridViewTextBoxColumn831.Name = "DataGridViewTextBoxColumn831"
        Me.DataGridViewTextBoxColumn832.DataPropertyName = "ProjectOrWIPRef"
        Me.DataGridViewTextBoxColumn832.HeaderText = "ProjectOrWIPRef"
        Me.DataGridViewTextBoxColumn832.Name = "DataGridViewTextBoxColumn832"
        '
        'TaxSummaryTBLDataGridView
        '
        Me.TaxSummaryTBLDataGridView.AllowUserToAddRows = False
        Me.TaxSummaryTBLDataGridView.AutoGenerateColumns = False
        Me.TaxSummaryTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TaxSummaryTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn833, Me.DataGridViewTextBoxColumn834, Me.DataGridViewTextBoxColumn835, Me.DataGridViewTextBoxColumn836, Me.DataGridViewTextBoxColumn837, Me.DataGridViewTextBoxColumn838, Me.DataGridViewTextBoxColumn839, Me.DataGridViewTextBoxColumn840, Me.DataGridViewTextBoxColumn841, Me.DataGridViewTextBoxColumn842, Me.DataGridViewTextBoxColumn843, Me.DataGridViewTextBoxColumn844, Me.DataGridViewTextBoxColumn845, Me.DataGridViewTextBoxColumn846, Me.DataGridViewTextBoxColumn847, Me.DataGridViewTextBoxColumn848, Me.DataGridViewTextBoxColumn849, Me.DataGridViewTextBoxColumn850, Me.DataGridViewTextBoxColumn851, Me.DataGridViewTextBoxColumn852, Me.DataGridViewTextBoxColumn853, Me.DataGridViewTextBoxColumn854, Me.DataGridViewTextBoxColumn855, Me.DataGridViewTextBoxColumn856, Me.DataGridViewTextBoxColumn857, Me.DataGridViewTextBoxColumn858, Me.TSTransactionType, Me.TSBusinessType, Me.TSDate, Me.TSTaxRate, Me.TSQty, Me.TSUnit})
        Me.TaxSummaryTBLDataGridView.DataSource = Me.TaxSummaryTBLBindingSource
        Me.DataGridViewTextBoxColumn833.DataPropertyName = "TSID"
        Me.DataGridViewTextBoxColumn833.HeaderText = "TSID"
        Me.DataGridViewTextBoxColumn833.Name = "DataGridViewTextBoxColumn833"
        Me.DataGridViewTextBoxColumn834.DataPropertyName = "TSBranch"
        Me.DataGridViewTextBoxColumn834.HeaderText = "TSBranch"
        Me.DataGridViewTextBoxColumn834.Name = "DataGridViewTextBoxColumn834"
        Me.DataGridViewTextBoxColumn835.DataPropertyName = "TSVoucherName"
        Me.DataGridViewTextBoxColumn835.HeaderText = "TSVoucherName"
        Me.DataGridViewTextBoxColumn835.Name = "DataGridViewTextBoxColumn835"
        Me.DataGridViewTextBoxColumn836.DataPropertyName = "TSVoucherType"
        Me.DataGridViewTextBoxColumn836.HeaderText = "TSVoucherType"
        Me.DataGridViewTextBoxColumn836.Name = "DataGridViewTextBoxColumn836"
        Me.DataGridViewTextBoxColumn837.DataPropertyName = "TSVoucherNo"
        Me.DataGridViewTextBoxColumn837.HeaderText = "TSVoucherNo"
        Me.DataGridViewTextBoxColumn837.Name = "DataGridViewTextBoxColumn837"
        Me.DataGridViewTextBoxColumn838.DataPropertyName = "TSParty"
        Me.DataGridViewTextBoxColumn838.HeaderText = "TSParty"
        Me.DataGridViewTextBoxColumn838.Name = "DataGridViewTextBoxColumn838"
        Me.DataGridViewTextBoxColumn839.DataPropertyName = "TSTaxNo"
        Me.DataGridViewTextBoxColumn839.HeaderText = "TSTaxNo"
        Me.DataGridViewTextBoxColumn839.Name = "DataGridViewTextBoxColumn839"
        Me.DataGridViewTextBoxColumn840.DataPropertyName = "TSState"
        Me.DataGridViewTextBoxColumn840.HeaderText = "TSState"
        Me.DataGridViewTextBoxColumn840.Name = "DataGridViewTextBoxColumn840"
        Me.DataGridViewTextBoxColumn841.DataPropertyName = "TSReference"
        Me.DataGridViewTextBoxColumn841.HeaderText = "TSReference"
        Me.DataGridViewTextBoxColumn841.Name = "DataGridViewTextBoxColumn841"
        Me.DataGridViewTextBoxColumn842.DataPropertyName = "TSTaxClass"
        Me.DataGridViewTextBoxColumn842.HeaderText = "TSTaxClass"
        Me.DataGridViewTextBoxColumn842.Name = "DataGridViewTextBoxColumn842"
        Me.DataGridViewTextBoxColumn843.DataPropertyName = "TSGrossAmt"
        Me.DataGridViewTextBoxColumn843.HeaderText = "TSGrossAmt"
        Me.DataGridViewTextBoxColumn843.Name = "DataGridViewTextBoxColumn843"
        Me.DataGridViewTextBoxColumn844.DataPropertyName = "TSDiscount"
        Me.DataGridViewTextBoxColumn844.HeaderText = "TSDiscount"
        Me.DataGridViewTextBoxColumn844.Name = "DataGridViewTextBoxColumn844"
        Me.DataGridViewTextBoxColumn845.DataPropertyName = "TSTaxable"
        Me.DataGridViewTextBoxColumn845.HeaderText = "TSTaxable"
        Me.DataGridViewTextBoxColumn845.Name = "DataGridViewTextBoxColumn845"
        Me.DataGridViewTextBoxColumn846.DataPropertyName = "TSVatPer"
        Me.DataGridViewTextBoxColumn846.HeaderText = "TSVatPer"
        Me.DataGridViewTextBoxColumn846.Name = "DataGridViewTextBoxColumn846"
        Me.DataGridViewTextBoxColumn847.DataPropertyName = "TSVatAmt"
        Me.DataGridViewTextBoxColumn847.HeaderText = "TSVatAmt"
        Me.DataGridViewTextBoxColumn847.Name = "DataGridViewTextBoxColumn847"
        Me.DataGridViewTextBoxColumn848.DataPropertyName = "TSSGSTPer"
        Me.DataGridViewTextBoxColumn848.HeaderText = "TSSGSTPer"
        Me.DataGridViewTextBoxColumn848.Name = "DataGridViewTextBoxColumn848"
        Me.DataGridViewTextBoxColumn849.DataPropertyName = "TSSGSTAmt"
        Me.DataGridViewTextBoxColumn849.HeaderText = "TSSGSTAmt"
        Me.DataGridViewTextBoxColumn849.Name = "DataGridViewTextBoxColumn849"
        Me.DataGridViewTextBoxColumn850.DataPropertyName = "TSCGSTPer"
        Me.DataGridViewTextBoxColumn850.HeaderText = "TSCGSTPer"
        Me.DataGridViewTextBoxColumn850.Name = "DataGridViewTextBoxColumn850"
        Me.DataGridViewTextBoxColumn851.DataPropertyName = "TSCGSTAmt"
        Me.DataGridViewTextBoxColumn851.HeaderText = "TSCGSTAmt"
        Me.DataGridViewTextBoxColumn851.Name = "DataGridViewTextBoxColumn851"
        Me.DataGridViewTextBoxColumn852.DataPropertyName = "TSIGSTPer"
        Me.DataGridViewTextBoxColumn852.HeaderText = "TSIGSTPer"
        Me.DataGridViewTextBoxColumn852.Name = "DataGridViewTextBoxColumn852"
        Me.DataGridViewTextBoxColumn853.DataPropertyName = "TSIGSTAmt"
        Me.DataGridViewTextBoxColumn853.HeaderText = "TSIGSTAmt"
        Me.DataGridViewTextBoxColumn853.Name = "DataGridViewTextBoxColumn853"
        Me.DataGridViewTextBoxColumn854.DataPropertyName = "TSCEssPer"
        Me.DataGridViewTextBoxColumn854.HeaderText = "TSCEssPer"
        Me.DataGridViewTextBoxColumn854.Name = "DataGridViewTextBoxColumn854"
        Me.DataGridViewTextBoxColumn855.DataPropertyName = "TSCessAmt"
        Me.DataGridViewTextBoxColumn855.HeaderText = "TSCessAmt"
        Me.DataGridViewTextBoxColumn855.Name = "DataGridViewTextBoxColumn855"
        Me.DataGridViewTextBoxColumn856.DataPropertyName = "TSProfitMargin"
        Me.DataGridViewTextBoxColumn856.HeaderText = "TSProfitMargin"
        Me.DataGridViewTextBoxColumn856.Name = "DataGridViewTextBoxColumn856"
        Me.DataGridViewTextBoxColumn857.DataPropertyName = "TSProfitMarginVAT"
        Me.DataGridViewTextBoxColumn857.HeaderText = "TSProfitMarginVAT"
        Me.DataGridViewTextBoxColumn857.Name = "DataGridViewTextBoxColumn857"
        Me.DataGridViewTextBoxColumn858.DataPropertyName = "TSTAXTotal"
        Me.DataGridViewTextBoxColumn858.HeaderText = "TSTAXTotal"
        Me.DataGridViewTextBoxColumn858.Name = "DataGridViewTextBoxColumn858"
        Me.TSTransactionType.DataPropertyName = "TSTransactionType"
        Me.TSTransactionType.HeaderText = "TSTransactionType"
        Me.TSTransactionType.Name = "TSTransactionType"
        Me.TSBusinessType.DataPropertyName = "TSBusinessType"
        Me.TSBusinessType.HeaderText = "TSBusinessType"
        Me.TSBusinessType.Name = "TSBusinessType"
        Me.TSDate.DataPropertyName = "TSDate"
        Me.TSDate.HeaderText = "TSDate"
        Me.TSDate.Name = "TSDate"
        Me.TSTaxRate.DataPropertyName = "TSTaxRate"
        Me.TSTaxRate.HeaderText = "TSTaxRate"
        Me.TSTaxRate.Name = "TSTaxRate"
        Me.TSQty.DataPropertyName = "TSQty"
        Me.TSQty.HeaderText = "TSQty"
        Me.TSQty.Name = "TSQty"
        Me.TSUnit.DataPropertyName = "TSUnit"
        Me.TSUnit.HeaderText = "TSUnit"
        Me.TSUnit.Name = "TSUnit"
        '
        'CategoryHeadDataGridView
        '
        Me.CategoryHeadDataGridView.AllowUserToAddRows = False
        Me.CategoryHeadDataGridView.AutoGenerateColumns = False
        Me.CategoryHeadDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CategoryHeadDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn859, Me.CategorySort})
        Me.CategoryHeadDataGridView.DataSource = Me.CategoryHeadBindingSource
        Me.DataGridViewTextBoxColumn859.DataPropertyName = "CategoryName"
        Me.DataGridViewTextBoxColumn859.HeaderText = "CategoryName"
        Me.DataGridViewTextBoxColumn859.Name = "DataGridViewTextBoxColumn859"
        Me.CategorySort.DataPropertyName = "CategorySort"
        Me.CategorySort.HeaderText = "CategorySort"
        Me.CategorySort.Name = "CategorySort"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.ReferMain)
        Me.Panel3.Controls.Add(Me.MSModeOfPaymentComboBox)
        Me.Panel3.Controls.Add(Me.TaxModeCmb)
        Me.Panel3.Controls.Add(Me.Label45)
        Me.Panel3.Controls.Add(Me.AvailableQtyTxt)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.Label27)
        Me.Panel3.Controls.Add(Me.TaxNoTXT)
        Me.Panel3.Controls.Add(Me.Label21)
        Me.Panel3.Controls.Add(Me.PricelistCombo)
        Me.Panel3.Controls.Add(Me.TimePicMain)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.VcNoTxt)
        Me.Panel3.Controls.Add(Me.MoveBackBtn)
        Me.Panel3.Controls.Add(Me.MoveForwordBtn)
        Me.Panel3.Controls.Add(Me.VcNote)
        Me.Panel3.Controls.Add(Me.TittleHead)
        Me.Panel3.Controls.Add(Me.QtyDisplay)
        Me.Panel3.Controls.Add(Me.AddBtn)
        Me.Panel3.Controls.Add(Me.ItemSearchModeComboBox)
        Me.Panel3.Controls.Add(Me.SearchText2)
        Me.Panel3.Controls.Add(Me.MenuBtn)
        Me.Panel3.Controls.Add(Me.Label43)
        Me.Panel3.Controls.Add(Me.StkLocCombo)
        Me.Panel3.Controls.Add(Me.Button4)
        Me.Panel3.Controls.Add(Me.ViewStkBtn)
        Me.Panel3.Controls.Add(Me.LoadBtn)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.CostMinDiscTxt)
        Me.Panel3.Controls.Add(Me.CurrConvCheck)
        Me.Panel3.Controls.Add(Me.ExtraAccBBTTN)
        Me.Panel3.Controls.Add(Me.VCActivity)
        Me.Panel3.Controls.Add(Me.Label40)
        Me.Panel3.Controls.Add(Me.Label41)
        Me.Panel3.Controls.Add(Me.OutstandingLBL)
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Controls.Add(Me.CreditLimitLBL)
        Me.Panel3.Controls.Add(Me.Label52)
        Me.Panel3.Controls.Add(Me.LimitPermissonLBL)
        Me.Panel3.Controls.Add(Me.Label54)
        Me.Panel3.Controls.Add(Me.DateLimitPicker)
        Me.Panel3.Controls.Add(Me.CreditDaysIFExceed)
        Me.Panel3.Controls.Add(Me.Label59)
        Me.Panel3.Controls.Add(Me.CreditDaysTxt)
        Me.Panel3.Controls.Add(Me.Label58)
        Me.Panel3.Controls.Add(Me.PartyType)
        Me.Panel3.Controls.Add(Me.TodayPiicker)
        Me.Panel3.Controls.Add(Me.DaysDifr)
        Me.Panel3.Controls.Add(Me.Label56)
        Me.Panel3.Controls.Add(Me.touchbtn)
        Me.Panel3.Controls.Add(Me.PartyBal)
        Me.Panel3.Controls.Add(Me.ProjectRefLbl)
        Me.Panel3.Controls.Add(Me.TaxSummaryBtn)
        Me.Panel3.Controls.Add(Me.MessageLBL)
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Controls.Add(Me.NarrationBtn)
        Me.Panel3.Controls.Add(Me.Button29)
        Me.Panel3.Controls.Add(Me.Label62)
        Me.Panel3.Controls.Add(Me.QrPic)
        Me.Panel3.Controls.Add(Me.QrBtn)
        Me.Panel3.Controls.Add(Me.Label66)
        Me.Panel3.Controls.Add(Me.NextDueCmb)
        Me.Panel3.Controls.Add(Me.ShortKKeyBtn)
        Me.Panel3.Controls.Add(Me.CheckBox1)
        Me.Panel3.Controls.Add(Me.ParOtstLbl)
        Me.Panel3.Controls.Add(Me.Label69)
        Me.Panel3.Controls.Add(Me.CheckBox3)
        Me.Panel3.Controls.Add(Me.CheckBox2)
        Me.Panel3.Controls.Add(Me.rawcostbtn)
        Me.Panel3.Controls.Add(Me.Label70)
        Me.Panel3.Controls.Add(Me.DueDatePicker)
        Me.Panel3.Controls.Add(Me.Label26)
        Me.Panel3.Controls.Add(Me.FreeLimitBTN)
        Me.Panel3.Controls.Add(Me.CusRefBtn)
        Me.Panel3.Controls.Add(Me.BranchStockBtn)
        Me.Panel3.Controls.Add(Me.LocationStockBtn)
        Me.Panel3.Controls.Add(Me.btndelline)
        Me.Panel3.Controls.Add(Me.btnproductlist)
        Me.Panel3.Controls.Add(Me.shifttopos)
        Me.Panel3.Controls.Add(Me.ReportBttn)
        Me.Panel3.Controls.Add(Me.stockrptbtn)
        Me.Panel3.Controls.Add(Me.StockEnq)
        Me.Panel3.Controls.Add(Me.RepritBttn)
        Me.Panel3.Controls.Add(Me.CreateItemBtn)
        Me.Panel3.Controls.Add(Me.PartyAddressTxt)
        Me.Panel3.Controls.Add(Me.Label82)
        Me.Panel3.Controls.Add(Me.btncustomer)
        Me.Panel3.Controls.Add(Me.WalkinPOSBtn)
        Me.Panel3.Controls.Add(Me.Label85)
        Me.Panel3.Controls.Add(Me.Label84)
        Me.Panel3.Controls.Add(Me.OpenDrawer)
        Me.Panel3.Controls.Add(Me.DiscountBTN)
        Me.Panel3.Controls.Add(Me.daysummrybtn)
        Me.Panel3.Controls.Add(Me.Label91)
        Me.Panel3.Controls.Add(Me.ShiftTXT)
        Me.Panel3.Controls.Add(Me.OrdersBtn)
        Me.Panel3.Controls.Add(Me.Label92)
        Me.Panel3.Controls.Add(Me.colorbtn2)
        Me.Panel3.Controls.Add(Me.ColorBtn)
        Me.Panel3.Controls.Add(Me.Label93)
        Me.Panel3.Controls.Add(Me.Referance2txt)
        Me.Panel3.Controls.Add(Me.Button41)
        Me.Panel3.Controls.Add(Me.LineCombo)
        Me.Panel3.Controls.Add(Me.Label105)
        Me.Panel3.Controls.Add(Me.Label104)
        Me.Panel3.Controls.Add(Me.RadioWithoutPrint)
        Me.Panel3.Controls.Add(Me.RadioDirectPrint)
        Me.Panel3.Controls.Add(Me.RadioShowPrew)
        Me.Panel3.Controls.Add(Me.Label39)
        Me.Panel3.Controls.Add(Me.TransactionsBtn)
        Me.Panel3.Controls.Add(Me.PartyMenu)
        Me.Panel3.Controls.Add(Me.CalxVL)
        Me.Panel3.Controls.Add(Me.EmployeeBtn)
        Me.Panel3.Controls.Add(Me.NewParty)
        Me.Panel3.Controls.Add(Me.SearchVoucherBtn)
        Me.Panel3.Controls.Add(Me.NarrationTxt)
        Me.Panel3.Controls.Add(Me.ScanBtnBr)
        Me.Panel3.Controls.Add(Me.TypeSearchBTN)
        Me.Panel3.Controls.Add(Me.QtyPleisBtn)
        Me.Panel3.Controls.Add(Me.NotesBtn)
        Me.Panel3.Controls.Add(Me.EmployeePOSBtn)
        Me.Panel3.Controls.Add(Me.MenuMainBtn)
        Me.Panel3.Controls.Add(Me.EmployeePOSBtn2)
        Me.Panel3.Controls.Add(Me.CustomerPOSBtn)
        Me.Panel3.Controls.Add(Me.CategoryPOSBtn)
        Me.Panel3.Controls.Add(Me.ProductPOSBtn)
        Me.Panel3.Controls.Add(Me.PriceBtn)
        Me.Panel3.Controls.Add(Me.Label18)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.AppSettings)
        Me.Panel3.Controls.Add(Me.UserAccBtm)
        Me.Panel3.Controls.Add(Me.MinimizeBtn)
        Me.Panel3.Controls.Add(Me.VatRptBtn)
        Me.Panel3.Controls.Add(Me.KBD_Btn)
        Me.Panel3.Controls.Add(Me.kotimagebtn)
        Me.Panel3.Controls.Add(Me.SalesimageBtn)
        Me.Panel3.Controls.Add(Me.POSOrderBTN)
        Me.Panel3.Controls.Add(Me.POSEmployeeBtn)
        Me.Panel3.Controls.Add(Me.RestOrderBtn)
        Me.Panel3.Controls.Add(Me.RestEmployeeBtn)
        Me.Panel3.Controls.Add(Me.AccountSummaryBtn)
        Me.Panel3.Controls.Add(Me.SOABtn)
        Me.Panel3.Controls.Add(Me.Label20)
        Me.Panel3.Controls.Add(Me.ReceiptBtn)
        Me.Panel3.Controls.Add(Me.StockRequestBtn)
        Me.Panel3.Controls.Add(Me.RefreshItmBtn)
        Me.Panel3.Controls.Add(Me.Label22)
        Me.Panel3.Controls.Add(Me.BatchSelBtn)
        Me.Panel3.Controls.Add(Me.QtyNegBtn)
        Me.Panel3.Controls.Add(Me.WeightBtn)
        Me.Panel3.Controls.Add(Me.ZrptBtn)
        Me.Panel3.Controls.Add(Me.RadioQuickPrint)
        Me.Panel3.Controls.Add(Me.KOT2Btn)
        Me.Panel3.Controls.Add(Me.orderrefertxt)
        Me.Panel3.Controls.Add(Me.OrderIDTxt)
        Me.Panel3.Controls.Add(Me.ordertypttxt)
        Me.Panel3.Controls.Add(Me.EmployeeTxt)
        Me.Panel3.Controls.Add(Me.PartyMain)
        Me.Panel3.Controls.Add(Me.UserLbL)
        Me.Panel3.Controls.Add(Me.DatePicMain)
        Me.Panel3.Controls.Add(Me.LogoutBtn)
        Me.Panel3.AutoScroll = True
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Size = New System.Drawing.Size(1360, 190)
        Me.Panel3.Name = "Panel3"
        '
        'ReferMain
        '
        Me.ReferMain.Location = New System.Drawing.Point(4, 4)
        Me.ReferMain.Size = New System.Drawing.Size(110, 22)
        Me.ReferMain.Name = "ReferMain"
        '
        'MSModeOfPaymentComboBox
        '
        Me.MSModeOfPaymentComboBox.Location = New System.Drawing.Point(118, 4)
        Me.MSModeOfPaymentComboBox.Size = New System.Drawing.Size(130, 24)
        Me.MSModeOfPaymentComboBox.Name = "MSModeOfPaymentComboBox"
        Me.MSModeOfPaymentComboBox.Items.AddRange(New Object() {"Cash", "Bank", "Credit", "Mixed", "None", "Hold"})
        '
        'TaxModeCmb
        '
        Me.TaxModeCmb.Location = New System.Drawing.Point(252, 4)
        Me.TaxModeCmb.Size = New System.Drawing.Size(130, 24)
        Me.TaxModeCmb.Name = "TaxModeCmb"
        Me.TaxModeCmb.Items.AddRange(New Object() {"Without Tax", "Rate Included Tax"})
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(386, 4)
        Me.Label45.Size = New System.Drawing.Size(90, 20)
        Me.Label45.Name = "Label45"
        Me.Label45.Text = "Label45"
        Me.Label45.AutoSize = True
        '
        'AvailableQtyTxt
        '
        Me.AvailableQtyTxt.Location = New System.Drawing.Point(480, 4)
        Me.AvailableQtyTxt.Size = New System.Drawing.Size(90, 20)
        Me.AvailableQtyTxt.Name = "AvailableQtyTxt"
        Me.AvailableQtyTxt.Text = "0"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(574, 4)
        Me.Label7.Size = New System.Drawing.Size(90, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Label7"
        Me.Label7.AutoSize = True
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(668, 4)
        Me.Label27.Size = New System.Drawing.Size(90, 20)
        Me.Label27.Name = "Label27"
        Me.Label27.Text = "Label27"
        Me.Label27.AutoSize = True
        '
        'TaxNoTXT
        '
        Me.TaxNoTXT.Location = New System.Drawing.Point(762, 4)
        Me.TaxNoTXT.Size = New System.Drawing.Size(110, 22)
        Me.TaxNoTXT.Name = "TaxNoTXT"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(876, 4)
        Me.Label21.Size = New System.Drawing.Size(90, 20)
        Me.Label21.Name = "Label21"
        Me.Label21.Text = "Label21"
        Me.Label21.AutoSize = True
        '
        'PricelistCombo
        '
        Me.PricelistCombo.Location = New System.Drawing.Point(970, 4)
        Me.PricelistCombo.Size = New System.Drawing.Size(130, 24)
        Me.PricelistCombo.Name = "PricelistCombo"
        Me.PricelistCombo.Items.AddRange(New Object() {"Cost Price", "Retail Price", "WholeSale Price", "Maximum Retail Price", "PriceList01", "PriceList02", "PriceList03", "PriceList04", "PriceList05"})
        '
        'TimePicMain
        '
        Me.TimePicMain.Location = New System.Drawing.Point(1104, 4)
        Me.TimePicMain.Size = New System.Drawing.Size(120, 22)
        Me.TimePicMain.Name = "TimePicMain"
        Me.TimePicMain.Format = System.Windows.Forms.DateTimePickerFormat.Time
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(1228, 4)
        Me.Label4.Size = New System.Drawing.Size(90, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Date"
        Me.Label4.AutoSize = True
        '
        'VcNoTxt
        '
        Me.VcNoTxt.Location = New System.Drawing.Point(4, 32)
        Me.VcNoTxt.Size = New System.Drawing.Size(110, 22)
        Me.VcNoTxt.Name = "VcNoTxt"
        Me.VcNoTxt.Text = "1"
        '
        'MoveBackBtn
        '
        Me.MoveBackBtn.Location = New System.Drawing.Point(118, 32)
        Me.MoveBackBtn.Size = New System.Drawing.Size(96, 28)
        Me.MoveBackBtn.Name = "MoveBackBtn"
        Me.MoveBackBtn.Text = "<"
        '
        'MoveForwordBtn
        '
        Me.MoveForwordBtn.Location = New System.Drawing.Point(218, 32)
        Me.MoveForwordBtn.Size = New System.Drawing.Size(96, 28)
        Me.MoveForwordBtn.Name = "MoveForwordBtn"
        Me.MoveForwordBtn.Text = ">"
        '
        'Alter
        '
        Me.Alter.Location = New System.Drawing.Point(20, 60)
        Me.Alter.Size = New System.Drawing.Size(96, 22)
        Me.Alter.Name = "Alter"
        Me.Alter.Text = "Alter"
        Me.Alter.Visible = False
        '
        'VoucherSettingTBLBindingNavigator
        '
        Me.VoucherSettingTBLBindingNavigator.Location = New System.Drawing.Point(20, 60)
        Me.VoucherSettingTBLBindingNavigator.Size = New System.Drawing.Size(100, 22)
        Me.VoucherSettingTBLBindingNavigator.Name = "VoucherSettingTBLBindingNavigator"
        Me.VoucherSettingTBLBindingNavigator.Visible = False
        '
        'VoucherSettingTBLDataGridView
        '
        Me.VoucherSettingTBLDataGridView.Location = New System.Drawing.Point(430, 500)
        Me.VoucherSettingTBLDataGridView.Size = New System.Drawing.Size(200, 120)
        Me.VoucherSettingTBLDataGridView.Name = "VoucherSettingTBLDataGridView"
        '
        'VcNote
        '
        Me.VcNote.Location = New System.Drawing.Point(318, 32)
        Me.VcNote.Size = New System.Drawing.Size(90, 20)
        Me.VcNote.Name = "VcNote"
        Me.VcNote.Text = "Voucher No"
        Me.VcNote.AutoSize = True
        '
        'TittleHead
        '
        Me.TittleHead.Location = New System.Drawing.Point(412, 32)
        Me.TittleHead.Size = New System.Drawing.Size(90, 20)
        Me.TittleHead.Name = "TittleHead"
        Me.TittleHead.Text = "Sales"
        Me.TittleHead.AutoSize = True
        '
        'QtyDisplay
        '
        Me.QtyDisplay.Location = New System.Drawing.Point(506, 32)
        Me.QtyDisplay.Size = New System.Drawing.Size(96, 28)
        Me.QtyDisplay.Name = "QtyDisplay"
        Me.QtyDisplay.Text = "Qty Display"
        '
        'AddBtn
        '
        Me.AddBtn.Location = New System.Drawing.Point(606, 32)
        Me.AddBtn.Size = New System.Drawing.Size(96, 28)
        Me.AddBtn.Name = "AddBtn"
        Me.AddBtn.Text = "Add"
        '
        'ItemSearchModeComboBox
        '
        Me.ItemSearchModeComboBox.Location = New System.Drawing.Point(706, 32)
        Me.ItemSearchModeComboBox.Size = New System.Drawing.Size(130, 24)
        Me.ItemSearchModeComboBox.Name = "ItemSearchModeComboBox"
        Me.ItemSearchModeComboBox.Items.AddRange(New Object() {"Anywhere Search", "Item Name Search", "Item Code Smart Search", "Item Code Search", "Barcode Scan", "Tax Class / HSN Search", "Def Language Search", "Batch Code Scan", "Description Search"})
        '
        'SearchText2
        '
        Me.SearchText2.Location = New System.Drawing.Point(840, 32)
        Me.SearchText2.Size = New System.Drawing.Size(110, 22)
        Me.SearchText2.Name = "SearchText2"
        '
        'CellNoTxt
        '
        Me.CellNoTxt.Location = New System.Drawing.Point(850, 200)
        Me.CellNoTxt.Size = New System.Drawing.Size(90, 20)
        Me.CellNoTxt.Name = "CellNoTxt"
        Me.CellNoTxt.Text = "Cell No"
        Me.CellNoTxt.AutoSize = True
        '
        'ExtraAcAmt
        '
        Me.ExtraAcAmt.Location = New System.Drawing.Point(4, 4)
        Me.ExtraAcAmt.Size = New System.Drawing.Size(90, 20)
        Me.ExtraAcAmt.Name = "ExtraAcAmt"
        Me.ExtraAcAmt.Text = "0"
        '
        'DiscountAmtCon
        '
        Me.DiscountAmtCon.Location = New System.Drawing.Point(98, 4)
        Me.DiscountAmtCon.Size = New System.Drawing.Size(110, 22)
        Me.DiscountAmtCon.Name = "DiscountAmtCon"
        '
        'MenuBtn
        '
        Me.MenuBtn.Location = New System.Drawing.Point(954, 32)
        Me.MenuBtn.Size = New System.Drawing.Size(96, 28)
        Me.MenuBtn.Name = "MenuBtn"
        Me.MenuBtn.Text = "Menu"
        '
        'LastVcNoBLabel1
        '
        Me.LastVcNoBLabel1.Location = New System.Drawing.Point(220, 350)
        Me.LastVcNoBLabel1.Size = New System.Drawing.Size(90, 20)
        Me.LastVcNoBLabel1.Name = "LastVcNoBLabel1"
        Me.LastVcNoBLabel1.Text = "Last Vc No BLabel1"
        Me.LastVcNoBLabel1.AutoSize = True
        Me.LastVcNoBLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "LastVcNoB", False))
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(20, 60)
        Me.Label46.Size = New System.Drawing.Size(90, 20)
        Me.Label46.Name = "Label46"
        Me.Label46.Text = "Label46"
        Me.Label46.AutoSize = True
        Me.Label46.Visible = False
        '
        'DestLocationCombo
        '
        Me.DestLocationCombo.Location = New System.Drawing.Point(20, 60)
        Me.DestLocationCombo.Size = New System.Drawing.Size(130, 24)
        Me.DestLocationCombo.Name = "DestLocationCombo"
        Me.DestLocationCombo.DataSource = Me.StockLocationHeadBindingSource1
        Me.DestLocationCombo.DisplayMember = "StockLocationName"
        Me.DestLocationCombo.Visible = False
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(1054, 32)
        Me.Label43.Size = New System.Drawing.Size(90, 20)
        Me.Label43.Name = "Label43"
        Me.Label43.Text = "Label43"
        Me.Label43.AutoSize = True
        '
        'StkLocCombo
        '
        Me.StkLocCombo.Location = New System.Drawing.Point(1148, 32)
        Me.StkLocCombo.Size = New System.Drawing.Size(130, 24)
        Me.StkLocCombo.Name = "StkLocCombo"
        Me.StkLocCombo.DataSource = Me.StockLocationHeadBindingSource
        Me.StkLocCombo.DisplayMember = "StockLocationName"
        '
        'UnitConvertionHeadDataGridView
        '
        Me.UnitConvertionHeadDataGridView.Location = New System.Drawing.Point(200, 420)
        Me.UnitConvertionHeadDataGridView.Size = New System.Drawing.Size(900, 220)
        Me.UnitConvertionHeadDataGridView.Name = "UnitConvertionHeadDataGridView"
        Me.UnitConvertionHeadDataGridView.Visible = False
        '
        'ConvtedUnitTextBox
        '
        Me.ConvtedUnitTextBox.Location = New System.Drawing.Point(220, 230)
        Me.ConvtedUnitTextBox.Size = New System.Drawing.Size(110, 22)
        Me.ConvtedUnitTextBox.Name = "ConvtedUnitTextBox"
        Me.ConvtedUnitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UnitConvertionHeadBindingSource, "ConvtedUnit", False))
        '
        'GrpMOP
        '
        Me.GrpMOP.Controls.Add(Me.MOPCashBtn)
        Me.GrpMOP.Controls.Add(Me.BankBtn)
        Me.GrpMOP.Controls.Add(Me.CreditBtn)
        Me.GrpMOP.Controls.Add(Me.MixedBtn)
        Me.GrpMOP.Controls.Add(Me.NoneBtn)
        Me.GrpMOP.Controls.Add(Me.HoldMOPBtn)
        Me.GrpMOP.Controls.Add(Me.Button12)
        Me.GrpMOP.Controls.Add(Me.MOPClosBtn)
        Me.GrpMOP.Controls.Add(Me.TabControl1)
        Me.GrpMOP.Location = New System.Drawing.Point(380, 150)
        Me.GrpMOP.Size = New System.Drawing.Size(440, 320)
        Me.GrpMOP.Name = "GrpMOP"
        Me.GrpMOP.Text = "Mode Of Payment"
        Me.GrpMOP.Visible = False
        '
        'MOPClosBtn
        '
        Me.MOPClosBtn.Location = New System.Drawing.Point(4, 4)
        Me.MOPClosBtn.Size = New System.Drawing.Size(96, 28)
        Me.MOPClosBtn.Name = "MOPClosBtn"
        Me.MOPClosBtn.Text = "X"
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(104, 4)
        Me.Button12.Size = New System.Drawing.Size(96, 28)
        Me.Button12.Name = "Button12"
        Me.Button12.Text = "Button12"
        '
        'MixedBtn
        '
        Me.MixedBtn.Location = New System.Drawing.Point(204, 4)
        Me.MixedBtn.Size = New System.Drawing.Size(96, 28)
        Me.MixedBtn.Name = "MixedBtn"
        Me.MixedBtn.Text = "Mixed"
        '
        'CreditBtn
        '
        Me.CreditBtn.Location = New System.Drawing.Point(304, 4)
        Me.CreditBtn.Size = New System.Drawing.Size(96, 28)
        Me.CreditBtn.Name = "CreditBtn"
        Me.CreditBtn.Text = "Credit"
        '
        'BankBtn
        '
        Me.BankBtn.Location = New System.Drawing.Point(4, 36)
        Me.BankBtn.Size = New System.Drawing.Size(96, 28)
        Me.BankBtn.Name = "BankBtn"
        Me.BankBtn.Text = "Bank"
        '
        'MOPCashBtn
        '
        Me.MOPCashBtn.Location = New System.Drawing.Point(104, 36)
        Me.MOPCashBtn.Size = New System.Drawing.Size(96, 28)
        Me.MOPCashBtn.Name = "MOPCashBtn"
        Me.MOPCashBtn.Text = "Cash"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Location = New System.Drawing.Point(4, 72)
        Me.TabControl1.Size = New System.Drawing.Size(428, 236)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Visible = False
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.MOPBalAmtTxt)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.MOPPaidAmtTxt)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.CashSaveBtn)
        Me.TabPage1.Controls.Add(Me.MOPBillAmtTxt)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.MOPCashAccCombo)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        Me.TabPage1.Text = "Cash"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(4, 4)
        Me.Label16.Size = New System.Drawing.Size(90, 20)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "Label16"
        Me.Label16.AutoSize = True
        '
        'MOPBalAmtTxt
        '
        Me.MOPBalAmtTxt.Location = New System.Drawing.Point(98, 4)
        Me.MOPBalAmtTxt.Size = New System.Drawing.Size(110, 22)
        Me.MOPBalAmtTxt.Name = "MOPBalAmtTxt"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(212, 4)
        Me.Label15.Size = New System.Drawing.Size(90, 20)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "Label15"
        Me.Label15.AutoSize = True
        '
        'MOPPaidAmtTxt
        '
        Me.MOPPaidAmtTxt.Location = New System.Drawing.Point(4, 30)
        Me.MOPPaidAmtTxt.Size = New System.Drawing.Size(110, 22)
        Me.MOPPaidAmtTxt.Name = "MOPPaidAmtTxt"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(118, 30)
        Me.Label14.Size = New System.Drawing.Size(90, 20)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "Label14"
        Me.Label14.AutoSize = True
        '
        'CashSaveBtn
        '
        Me.CashSaveBtn.Location = New System.Drawing.Point(212, 30)
        Me.CashSaveBtn.Size = New System.Drawing.Size(96, 28)
        Me.CashSaveBtn.Name = "CashSaveBtn"
        Me.CashSaveBtn.Text = "Save"
        '
        'MOPBillAmtTxt
        '
        Me.MOPBillAmtTxt.Location = New System.Drawing.Point(4, 62)
        Me.MOPBillAmtTxt.Size = New System.Drawing.Size(110, 22)
        Me.MOPBillAmtTxt.Name = "MOPBillAmtTxt"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(118, 62)
        Me.Label13.Size = New System.Drawing.Size(90, 20)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "Label13"
        Me.Label13.AutoSize = True
        '
        'MOPCashAccCombo
        '
        Me.MOPCashAccCombo.Location = New System.Drawing.Point(212, 62)
        Me.MOPCashAccCombo.Size = New System.Drawing.Size(130, 24)
        Me.MOPCashAccCombo.Name = "MOPCashAccCombo"
        Me.MOPCashAccCombo.DataSource = Me.LedgerHeadTblBindingSource
        Me.MOPCashAccCombo.DisplayMember = "LedName"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label47)
        Me.TabPage2.Controls.Add(Me.PostDatedPicker)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.BankAmt)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.BankCmb)
        Me.TabPage2.Controls.Add(Me.SaveBankBTN)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        Me.TabPage2.Text = "Bank"
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(4, 4)
        Me.Label47.Size = New System.Drawing.Size(90, 20)
        Me.Label47.Name = "Label47"
        Me.Label47.Text = "Label47"
        Me.Label47.AutoSize = True
        '
        'PostDatedPicker
        '
        Me.PostDatedPicker.Location = New System.Drawing.Point(98, 4)
        Me.PostDatedPicker.Size = New System.Drawing.Size(120, 22)
        Me.PostDatedPicker.Name = "PostDatedPicker"
        Me.PostDatedPicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.PostDatedPicker.CustomFormat = "dd/MM/yyyy"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(222, 4)
        Me.Label24.Size = New System.Drawing.Size(90, 20)
        Me.Label24.Name = "Label24"
        Me.Label24.Text = "Label24"
        Me.Label24.AutoSize = True
        '
        'BankAmt
        '
        Me.BankAmt.Location = New System.Drawing.Point(4, 30)
        Me.BankAmt.Size = New System.Drawing.Size(110, 22)
        Me.BankAmt.Name = "BankAmt"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(118, 30)
        Me.Label23.Size = New System.Drawing.Size(90, 20)
        Me.Label23.Name = "Label23"
        Me.Label23.Text = "Label23"
        Me.Label23.AutoSize = True
        '
        'BankCmb
        '
        Me.BankCmb.Location = New System.Drawing.Point(212, 30)
        Me.BankCmb.Size = New System.Drawing.Size(130, 24)
        Me.BankCmb.Name = "BankCmb"
        Me.BankCmb.DataSource = Me.LedgerHeadTblBindingSource1
        Me.BankCmb.DisplayMember = "LedName"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label25)
        Me.TabPage3.Controls.Add(Me.MOPPartyBillAmt)
        Me.TabPage3.Controls.Add(Me.PartyTXTMOP)
        Me.TabPage3.Controls.Add(Me.CreditSaveBtn)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        Me.TabPage3.Text = "Credit"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(4, 4)
        Me.Label25.Size = New System.Drawing.Size(90, 20)
        Me.Label25.Name = "Label25"
        Me.Label25.Text = "Label25"
        Me.Label25.AutoSize = True
        '
        'MOPPartyBillAmt
        '
        Me.MOPPartyBillAmt.Location = New System.Drawing.Point(98, 4)
        Me.MOPPartyBillAmt.Size = New System.Drawing.Size(110, 22)
        Me.MOPPartyBillAmt.Name = "MOPPartyBillAmt"
        '
        'PartyTXTMOP
        '
        Me.PartyTXTMOP.Location = New System.Drawing.Point(212, 4)
        Me.PartyTXTMOP.Size = New System.Drawing.Size(110, 22)
        Me.PartyTXTMOP.Name = "PartyTXTMOP"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Label32)
        Me.TabPage4.Controls.Add(Me.MixPartyAmt)
        Me.TabPage4.Controls.Add(Me.Label33)
        Me.TabPage4.Controls.Add(Me.Label30)
        Me.TabPage4.Controls.Add(Me.MixBankAmt)
        Me.TabPage4.Controls.Add(Me.Label31)
        Me.TabPage4.Controls.Add(Me.MixBankCmb)
        Me.TabPage4.Controls.Add(Me.Label28)
        Me.TabPage4.Controls.Add(Me.MixCashAmt)
        Me.TabPage4.Controls.Add(Me.Label29)
        Me.TabPage4.Controls.Add(Me.MixCashCmb)
        Me.TabPage4.Controls.Add(Me.PartyMOPMix)
        Me.TabPage4.Controls.Add(Me.MixedSaveBtn)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        Me.TabPage4.Text = "Mixed"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(4, 4)
        Me.Label32.Size = New System.Drawing.Size(90, 20)
        Me.Label32.Name = "Label32"
        Me.Label32.Text = "Label32"
        Me.Label32.AutoSize = True
        '
        'MixPartyAmt
        '
        Me.MixPartyAmt.Location = New System.Drawing.Point(98, 4)
        Me.MixPartyAmt.Size = New System.Drawing.Size(110, 22)
        Me.MixPartyAmt.Name = "MixPartyAmt"
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(212, 4)
        Me.Label33.Size = New System.Drawing.Size(90, 20)
        Me.Label33.Name = "Label33"
        Me.Label33.Text = "Label33"
        Me.Label33.AutoSize = True
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(306, 4)
        Me.Label30.Size = New System.Drawing.Size(90, 20)
        Me.Label30.Name = "Label30"
        Me.Label30.Text = "Label30"
        Me.Label30.AutoSize = True
        '
        'MixBankAmt
        '
        Me.MixBankAmt.Location = New System.Drawing.Point(4, 30)
        Me.MixBankAmt.Size = New System.Drawing.Size(110, 22)
        Me.MixBankAmt.Name = "MixBankAmt"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(118, 30)
        Me.Label31.Size = New System.Drawing.Size(90, 20)
        Me.Label31.Name = "Label31"
        Me.Label31.Text = "Label31"
        Me.Label31.AutoSize = True
        '
        'MixBankCmb
        '
        Me.MixBankCmb.Location = New System.Drawing.Point(212, 30)
        Me.MixBankCmb.Size = New System.Drawing.Size(130, 24)
        Me.MixBankCmb.Name = "MixBankCmb"
        Me.MixBankCmb.DataSource = Me.LedgerHeadTblBindingSource1
        Me.MixBankCmb.DisplayMember = "LedName"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(4, 58)
        Me.Label28.Size = New System.Drawing.Size(90, 20)
        Me.Label28.Name = "Label28"
        Me.Label28.Text = "Label28"
        Me.Label28.AutoSize = True
        '
        'MixCashAmt
        '
        Me.MixCashAmt.Location = New System.Drawing.Point(98, 58)
        Me.MixCashAmt.Size = New System.Drawing.Size(110, 22)
        Me.MixCashAmt.Name = "MixCashAmt"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(212, 58)
        Me.Label29.Size = New System.Drawing.Size(90, 20)
        Me.Label29.Name = "Label29"
        Me.Label29.Text = "Label29"
        Me.Label29.AutoSize = True
        '
        'MixCashCmb
        '
        Me.MixCashCmb.Location = New System.Drawing.Point(4, 84)
        Me.MixCashCmb.Size = New System.Drawing.Size(130, 24)
        Me.MixCashCmb.Name = "MixCashCmb"
        Me.MixCashCmb.DataSource = Me.LedgerHeadTblBindingSource
        Me.MixCashCmb.DisplayMember = "LedName"
        '
        'PartyMOPMix
        '
        Me.PartyMOPMix.Location = New System.Drawing.Point(138, 84)
        Me.PartyMOPMix.Size = New System.Drawing.Size(110, 22)
        Me.PartyMOPMix.Name = "PartyMOPMix"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.NoneSaveBtn)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.UseVisualStyleBackColor = True
        Me.TabPage5.Text = "None"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.InWords)
        Me.GroupBox1.Controls.Add(Me.InWordsMinor)
        Me.GroupBox1.Controls.Add(Me.InWordsMajorTxt)
        Me.GroupBox1.Controls.Add(Me.MinorTxt)
        Me.GroupBox1.Controls.Add(Me.finddot)
        Me.GroupBox1.Controls.Add(Me.RightTextBox)
        Me.GroupBox1.Controls.Add(Me.LenTextBox)
        Me.GroupBox1.Controls.Add(Me.InwordsGenerateBtn)
        Me.GroupBox1.Controls.Add(Me.MajorTxt)
        Me.GroupBox1.Controls.Add(Me.LoadLetterTxt)
        Me.GroupBox1.Controls.Add(Me.FullAmtTxt)
        Me.GroupBox1.Location = New System.Drawing.Point(20, 60)
        Me.GroupBox1.Size = New System.Drawing.Size(420, 130)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Text = "GroupBox1"
        Me.GroupBox1.Visible = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(20, 60)
        Me.GroupBox6.Size = New System.Drawing.Size(220, 120)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Text = "GroupBox6"
        Me.GroupBox6.Visible = False
        '
        'InWords
        '
        Me.InWords.Location = New System.Drawing.Point(4, 4)
        Me.InWords.Size = New System.Drawing.Size(110, 22)
        Me.InWords.Name = "InWords"
        '
        'InWordsMinor
        '
        Me.InWordsMinor.Location = New System.Drawing.Point(118, 4)
        Me.InWordsMinor.Size = New System.Drawing.Size(110, 22)
        Me.InWordsMinor.Name = "InWordsMinor"
        '
        'InWordsMajorTxt
        '
        Me.InWordsMajorTxt.Location = New System.Drawing.Point(232, 4)
        Me.InWordsMajorTxt.Size = New System.Drawing.Size(110, 22)
        Me.InWordsMajorTxt.Name = "InWordsMajorTxt"
        '
        'MinorTxt
        '
        Me.MinorTxt.Location = New System.Drawing.Point(4, 30)
        Me.MinorTxt.Size = New System.Drawing.Size(110, 22)
        Me.MinorTxt.Name = "MinorTxt"
        '
        'finddot
        '
        Me.finddot.Location = New System.Drawing.Point(118, 30)
        Me.finddot.Size = New System.Drawing.Size(110, 22)
        Me.finddot.Name = "finddot"
        '
        'RightTextBox
        '
        Me.RightTextBox.Location = New System.Drawing.Point(232, 30)
        Me.RightTextBox.Size = New System.Drawing.Size(110, 22)
        Me.RightTextBox.Name = "RightTextBox"
        '
        'LenTextBox
        '
        Me.LenTextBox.Location = New System.Drawing.Point(4, 56)
        Me.LenTextBox.Size = New System.Drawing.Size(110, 22)
        Me.LenTextBox.Name = "LenTextBox"
        '
        'InwordsGenerateBtn
        '
        Me.InwordsGenerateBtn.Location = New System.Drawing.Point(118, 56)
        Me.InwordsGenerateBtn.Size = New System.Drawing.Size(96, 28)
        Me.InwordsGenerateBtn.Name = "InwordsGenerateBtn"
        Me.InwordsGenerateBtn.Text = "Inwords Generate"
        '
        'MajorTxt
        '
        Me.MajorTxt.Location = New System.Drawing.Point(218, 56)
        Me.MajorTxt.Size = New System.Drawing.Size(110, 22)
        Me.MajorTxt.Name = "MajorTxt"
        '
        'LoadLetterTxt
        '
        Me.LoadLetterTxt.Location = New System.Drawing.Point(4, 88)
        Me.LoadLetterTxt.Size = New System.Drawing.Size(110, 22)
        Me.LoadLetterTxt.Name = "LoadLetterTxt"
        '
        'FullAmtTxt
        '
        Me.FullAmtTxt.Location = New System.Drawing.Point(118, 88)
        Me.FullAmtTxt.Size = New System.Drawing.Size(110, 22)
        Me.FullAmtTxt.Name = "FullAmtTxt"
        '
        'LastINVNoLabel1
        '
        Me.LastINVNoLabel1.Location = New System.Drawing.Point(10, 350)
        Me.LastINVNoLabel1.Size = New System.Drawing.Size(90, 20)
        Me.LastINVNoLabel1.Name = "LastINVNoLabel1"
        Me.LastINVNoLabel1.Text = "Last INVNo Label1"
        Me.LastINVNoLabel1.AutoSize = True
        Me.LastINVNoLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "LastINVNo", False))
        '
        'RoundMinBtn
        '
        Me.RoundMinBtn.Location = New System.Drawing.Point(212, 4)
        Me.RoundMinBtn.Size = New System.Drawing.Size(96, 28)
        Me.RoundMinBtn.Name = "RoundMinBtn"
        Me.RoundMinBtn.Text = "-"
        '
        'RoundPlsBtn
        '
        Me.RoundPlsBtn.Location = New System.Drawing.Point(312, 4)
        Me.RoundPlsBtn.Size = New System.Drawing.Size(96, 28)
        Me.RoundPlsBtn.Name = "RoundPlsBtn"
        Me.RoundPlsBtn.Text = "+"
        '
        'SaveBankBTN
        '
        Me.SaveBankBTN.Location = New System.Drawing.Point(4, 58)
        Me.SaveBankBTN.Size = New System.Drawing.Size(96, 28)
        Me.SaveBankBTN.Name = "SaveBankBTN"
        Me.SaveBankBTN.Text = "Save"
        '
        'CreditSaveBtn
        '
        Me.CreditSaveBtn.Location = New System.Drawing.Point(4, 30)
        Me.CreditSaveBtn.Size = New System.Drawing.Size(96, 28)
        Me.CreditSaveBtn.Name = "CreditSaveBtn"
        Me.CreditSaveBtn.Text = "Save"
        '
        'MixedSaveBtn
        '
        Me.MixedSaveBtn.Location = New System.Drawing.Point(252, 84)
        Me.MixedSaveBtn.Size = New System.Drawing.Size(96, 28)
        Me.MixedSaveBtn.Name = "MixedSaveBtn"
        Me.MixedSaveBtn.Text = "Save"
        '
        'DiscPers
        '
        Me.DiscPers.Location = New System.Drawing.Point(412, 4)
        Me.DiscPers.Size = New System.Drawing.Size(90, 20)
        Me.DiscPers.Name = "DiscPers"
        Me.DiscPers.Text = "0"
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(20, 60)
        Me.GroupBox2.Size = New System.Drawing.Size(220, 120)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Text = "GroupBox2"
        Me.GroupBox2.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(4, 64)
        Me.Button4.Size = New System.Drawing.Size(96, 28)
        Me.Button4.Name = "Button4"
        Me.Button4.Text = "Exit"
        '
        'NoneBtn
        '
        Me.NoneBtn.Location = New System.Drawing.Point(4, 296)
        Me.NoneBtn.Size = New System.Drawing.Size(96, 28)
        Me.NoneBtn.Name = "NoneBtn"
        Me.NoneBtn.Text = "None"
        '
        'NoneSaveBtn
        '
        Me.NoneSaveBtn.Location = New System.Drawing.Point(4, 4)
        Me.NoneSaveBtn.Size = New System.Drawing.Size(96, 28)
        Me.NoneSaveBtn.Name = "NoneSaveBtn"
        Me.NoneSaveBtn.Text = "Save"
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(20, 60)
        Me.Panel1.Size = New System.Drawing.Size(200, 100)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Visible = False
        '
        'ViewStkBtn
        '
        Me.ViewStkBtn.Location = New System.Drawing.Point(104, 64)
        Me.ViewStkBtn.Size = New System.Drawing.Size(96, 28)
        Me.ViewStkBtn.Name = "ViewStkBtn"
        Me.ViewStkBtn.Text = "View Stk"
        '
        'DataGridView1
        '
        Me.DataGridView1.Location = New System.Drawing.Point(1060, 230)
        Me.DataGridView1.Size = New System.Drawing.Size(200, 120)
        Me.DataGridView1.Name = "DataGridView1"
        '
        'LoadBtn
        '
        Me.LoadBtn.Location = New System.Drawing.Point(204, 64)
        Me.LoadBtn.Size = New System.Drawing.Size(96, 28)
        Me.LoadBtn.Name = "LoadBtn"
        Me.LoadBtn.Text = "Load"
        '
        'TransactionSingleTBLDataGridView
        '
        Me.TransactionSingleTBLDataGridView.Location = New System.Drawing.Point(850, 470)
        Me.TransactionSingleTBLDataGridView.Size = New System.Drawing.Size(200, 120)
        Me.TransactionSingleTBLDataGridView.Name = "TransactionSingleTBLDataGridView"
        '
        'UsrPrmissDataGridView
        '
        Me.UsrPrmissDataGridView.Location = New System.Drawing.Point(1060, 470)
        Me.UsrPrmissDataGridView.Size = New System.Drawing.Size(200, 120)
        Me.UsrPrmissDataGridView.Name = "UsrPrmissDataGridView"
        '
        'ShortKeyTxt
        '
        Me.ShortKeyTxt.Location = New System.Drawing.Point(850, 440)
        Me.ShortKeyTxt.Size = New System.Drawing.Size(110, 22)
        Me.ShortKeyTxt.Name = "ShortKeyTxt"
        '
        'ItemUnitConvTextBox
        '
        Me.ItemUnitConvTextBox.Location = New System.Drawing.Point(640, 320)
        Me.ItemUnitConvTextBox.Size = New System.Drawing.Size(110, 22)
        Me.ItemUnitConvTextBox.Name = "ItemUnitConvTextBox"
        Me.ItemUnitConvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemHeadTblBindingSource, "ItemUnitConv", False))
        '
        'TempVcno
        '
        Me.TempVcno.Location = New System.Drawing.Point(640, 470)
        Me.TempVcno.Size = New System.Drawing.Size(110, 22)
        Me.TempVcno.Name = "TempVcno"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(304, 64)
        Me.Label1.Size = New System.Drawing.Size(90, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Label1"
        Me.Label1.AutoSize = True
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(398, 64)
        Me.Label5.Size = New System.Drawing.Size(90, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Label5"
        Me.Label5.AutoSize = True
        '
        'HoldBtn
        '
        Me.HoldBtn.Location = New System.Drawing.Point(4, 4)
        Me.HoldBtn.Size = New System.Drawing.Size(96, 28)
        Me.HoldBtn.Name = "HoldBtn"
        Me.HoldBtn.Text = "Hold"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.PortCombo)
        Me.GroupBox5.Controls.Add(Me.Button16)
        Me.GroupBox5.Controls.Add(Me.BndrateCombo)
        Me.GroupBox5.Controls.Add(Me.Button21)
        Me.GroupBox5.Controls.Add(Me.DataBitsCombo)
        Me.GroupBox5.Controls.Add(Me.Button23)
        Me.GroupBox5.Controls.Add(Me.PartyCombo)
        Me.GroupBox5.Controls.Add(Me.Button22)
        Me.GroupBox5.Controls.Add(Me.StopBitsCmbo)
        Me.GroupBox5.Controls.Add(Me.Button27)
        Me.GroupBox5.Location = New System.Drawing.Point(20, 60)
        Me.GroupBox5.Size = New System.Drawing.Size(420, 130)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Text = "GroupBox5"
        Me.GroupBox5.Visible = False
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(4, 4)
        Me.Button27.Size = New System.Drawing.Size(96, 28)
        Me.Button27.Name = "Button27"
        Me.Button27.Text = "Button27"
        '
        'StopBitsCmbo
        '
        Me.StopBitsCmbo.Location = New System.Drawing.Point(104, 4)
        Me.StopBitsCmbo.Size = New System.Drawing.Size(130, 24)
        Me.StopBitsCmbo.Name = "StopBitsCmbo"
        Me.StopBitsCmbo.Items.AddRange(New Object() {"One", "Two"})
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(238, 4)
        Me.Button22.Size = New System.Drawing.Size(96, 28)
        Me.Button22.Name = "Button22"
        Me.Button22.Text = "Button22"
        '
        'PartyCombo
        '
        Me.PartyCombo.Location = New System.Drawing.Point(4, 36)
        Me.PartyCombo.Size = New System.Drawing.Size(130, 24)
        Me.PartyCombo.Name = "PartyCombo"
        Me.PartyCombo.Items.AddRange(New Object() {"None", "Odd", "Even"})
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(138, 36)
        Me.Button23.Size = New System.Drawing.Size(96, 28)
        Me.Button23.Name = "Button23"
        Me.Button23.Text = "Button23"
        '
        'DataBitsCombo
        '
        Me.DataBitsCombo.Location = New System.Drawing.Point(238, 36)
        Me.DataBitsCombo.Size = New System.Drawing.Size(130, 24)
        Me.DataBitsCombo.Name = "DataBitsCombo"
        Me.DataBitsCombo.Items.AddRange(New Object() {"7", "8"})
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(4, 68)
        Me.Button21.Size = New System.Drawing.Size(96, 28)
        Me.Button21.Name = "Button21"
        Me.Button21.Text = "Button21"
        '
        'BndrateCombo
        '
        Me.BndrateCombo.Location = New System.Drawing.Point(104, 68)
        Me.BndrateCombo.Size = New System.Drawing.Size(130, 24)
        Me.BndrateCombo.Name = "BndrateCombo"
        Me.BndrateCombo.Items.AddRange(New Object() {"9600", "19200", "38400", "115200"})
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(238, 68)
        Me.Button16.Size = New System.Drawing.Size(96, 28)
        Me.Button16.Name = "Button16"
        Me.Button16.Text = "Button16"
        '
        'PortCombo
        '
        Me.PortCombo.Location = New System.Drawing.Point(4, 100)
        Me.PortCombo.Size = New System.Drawing.Size(130, 24)
        Me.PortCombo.Name = "PortCombo"
        Me.PortCombo.Items.AddRange(New Object() {"COM1", "COM2", "COM3", "COM4"})
        '
        'BatchesTab
        '
        Me.BatchesTab.Name = "BatchesTab"
        Me.BatchesTab.UseVisualStyleBackColor = True
        Me.BatchesTab.Text = "Batches"
        '
        'SettledVcTab
        '
        Me.SettledVcTab.Name = "SettledVcTab"
        Me.SettledVcTab.UseVisualStyleBackColor = True
        Me.SettledVcTab.Text = "Settled Vouchers"
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.BatchesTab)
        Me.TabControl2.Controls.Add(Me.SettledVcTab)
        Me.TabControl2.Location = New System.Drawing.Point(20, 60)
        Me.TabControl2.Size = New System.Drawing.Size(640, 240)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.Visible = False
        '
        'ItemModeTextBox
        '
        Me.ItemModeTextBox.Location = New System.Drawing.Point(220, 320)
        Me.ItemModeTextBox.Size = New System.Drawing.Size(110, 22)
        Me.ItemModeTextBox.Name = "ItemModeTextBox"
        Me.ItemModeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemHeadTblBindingSource, "ItemMode", False))
        '
        'PrintModeTextBox1
        '
        Me.PrintModeTextBox1.Location = New System.Drawing.Point(430, 410)
        Me.PrintModeTextBox1.Size = New System.Drawing.Size(110, 22)
        Me.PrintModeTextBox1.Name = "PrintModeTextBox1"
        Me.PrintModeTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "PrintMode", False))
        '
        'DefaultStkLocationTextBox
        '
        Me.DefaultStkLocationTextBox.Location = New System.Drawing.Point(220, 260)
        Me.DefaultStkLocationTextBox.Size = New System.Drawing.Size(110, 22)
        Me.DefaultStkLocationTextBox.Name = "DefaultStkLocationTextBox"
        Me.DefaultStkLocationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "DefaultStkLocation", False))
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(492, 64)
        Me.Label6.Size = New System.Drawing.Size(90, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Label6"
        Me.Label6.AutoSize = True
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(586, 64)
        Me.Label8.Size = New System.Drawing.Size(90, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Label8"
        Me.Label8.AutoSize = True
        '
        'AreaTxt
        '
        Me.AreaTxt.Location = New System.Drawing.Point(10, 200)
        Me.AreaTxt.Size = New System.Drawing.Size(110, 22)
        Me.AreaTxt.Name = "AreaTxt"
        '
        'ItemCodeTextBox
        '
        Me.ItemCodeTextBox.Location = New System.Drawing.Point(10, 290)
        Me.ItemCodeTextBox.Size = New System.Drawing.Size(110, 22)
        Me.ItemCodeTextBox.Name = "ItemCodeTextBox"
        Me.ItemCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemHeadTblBindingSource, "ItemCode", False))
        '
        'ItemUnitTextBox
        '
        Me.ItemUnitTextBox.Location = New System.Drawing.Point(850, 320)
        Me.ItemUnitTextBox.Size = New System.Drawing.Size(110, 22)
        Me.ItemUnitTextBox.Name = "ItemUnitTextBox"
        Me.ItemUnitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemHeadTblBindingSource, "ItemUnit", False))
        '
        'ItemCostRateTextBox2
        '
        Me.ItemCostRateTextBox2.Location = New System.Drawing.Point(430, 290)
        Me.ItemCostRateTextBox2.Size = New System.Drawing.Size(110, 22)
        Me.ItemCostRateTextBox2.Name = "ItemCostRateTextBox2"
        Me.ItemCostRateTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemHeadTblBindingSource, "ItemCostRate", False))
        '
        'ItemSaleRateTextBox
        '
        Me.ItemSaleRateTextBox.Location = New System.Drawing.Point(430, 320)
        Me.ItemSaleRateTextBox.Size = New System.Drawing.Size(110, 22)
        Me.ItemSaleRateTextBox.Name = "ItemSaleRateTextBox"
        Me.ItemSaleRateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemHeadTblBindingSource, "ItemSaleRate", False))
        '
        'CostMinDiscTxt
        '
        Me.CostMinDiscTxt.Location = New System.Drawing.Point(680, 64)
        Me.CostMinDiscTxt.Size = New System.Drawing.Size(110, 22)
        Me.CostMinDiscTxt.Name = "CostMinDiscTxt"
        '
        'GroupBox7
        '
        Me.GroupBox7.Location = New System.Drawing.Point(20, 60)
        Me.GroupBox7.Size = New System.Drawing.Size(220, 120)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Text = "GroupBox7"
        Me.GroupBox7.Visible = False
        '
        'MinMaxPriceVouchersTextBox
        '
        Me.MinMaxPriceVouchersTextBox.Location = New System.Drawing.Point(640, 380)
        Me.MinMaxPriceVouchersTextBox.Size = New System.Drawing.Size(110, 22)
        Me.MinMaxPriceVouchersTextBox.Name = "MinMaxPriceVouchersTextBox"
        Me.MinMaxPriceVouchersTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "MinMaxPriceVouchers", False))
        '
        'ItemMinRateTextBox
        '
        Me.ItemMinRateTextBox.Location = New System.Drawing.Point(10, 320)
        Me.ItemMinRateTextBox.Size = New System.Drawing.Size(110, 22)
        Me.ItemMinRateTextBox.Name = "ItemMinRateTextBox"
        Me.ItemMinRateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemHeadTblBindingSource, "ItemMinRate", False))
        '
        'ItemMaxRateTextBox
        '
        Me.ItemMaxRateTextBox.Location = New System.Drawing.Point(850, 290)
        Me.ItemMaxRateTextBox.Size = New System.Drawing.Size(110, 22)
        Me.ItemMaxRateTextBox.Name = "ItemMaxRateTextBox"
        Me.ItemMaxRateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemHeadTblBindingSource, "ItemMaxRate", False))
        '
        'ItemMinMaxStatusTextBox
        '
        Me.ItemMinMaxStatusTextBox.Location = New System.Drawing.Point(1060, 290)
        Me.ItemMinMaxStatusTextBox.Size = New System.Drawing.Size(110, 22)
        Me.ItemMinMaxStatusTextBox.Name = "ItemMinMaxStatusTextBox"
        Me.ItemMinMaxStatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemHeadTblBindingSource, "ItemMinMaxStatus", False))
        '
        'GroupBox8
        '
        Me.GroupBox8.Location = New System.Drawing.Point(20, 60)
        Me.GroupBox8.Size = New System.Drawing.Size(220, 120)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Text = "GroupBox8"
        Me.GroupBox8.Visible = False
        '
        'ConvBarcodeTextBox
        '
        Me.ConvBarcodeTextBox.Location = New System.Drawing.Point(1060, 200)
        Me.ConvBarcodeTextBox.Size = New System.Drawing.Size(110, 22)
        Me.ConvBarcodeTextBox.Name = "ConvBarcodeTextBox"
        Me.ConvBarcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UnitConvertionHeadBindingSource, "ConvBarcode", False))
        '
        'ConvItemCodeTextBox
        '
        Me.ConvItemCodeTextBox.Location = New System.Drawing.Point(10, 230)
        Me.ConvItemCodeTextBox.Size = New System.Drawing.Size(110, 22)
        Me.ConvItemCodeTextBox.Name = "ConvItemCodeTextBox"
        Me.ConvItemCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UnitConvertionHeadBindingSource, "ConvItemCode", False))
        '
        'GroupBox9
        '
        Me.GroupBox9.Location = New System.Drawing.Point(20, 60)
        Me.GroupBox9.Size = New System.Drawing.Size(220, 120)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Text = "GroupBox9"
        Me.GroupBox9.Visible = False
        '
        'ItemCodeTextBox1
        '
        Me.ItemCodeTextBox1.Location = New System.Drawing.Point(220, 290)
        Me.ItemCodeTextBox1.Size = New System.Drawing.Size(110, 22)
        Me.ItemCodeTextBox1.Name = "ItemCodeTextBox1"
        Me.ItemCodeTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemHeadTblBindingSource, "ItemCode", False))
        '
        'ItemUnitTextBox1
        '
        Me.ItemUnitTextBox1.Location = New System.Drawing.Point(1060, 320)
        Me.ItemUnitTextBox1.Size = New System.Drawing.Size(110, 22)
        Me.ItemUnitTextBox1.Name = "ItemUnitTextBox1"
        Me.ItemUnitTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemHeadTblBindingSource, "ItemUnit", False))
        '
        'GroupBox11
        '
        Me.GroupBox11.Location = New System.Drawing.Point(20, 60)
        Me.GroupBox11.Size = New System.Drawing.Size(220, 120)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Text = "GroupBox11"
        Me.GroupBox11.Visible = False
        '
        'GroupBox12
        '
        Me.GroupBox12.Location = New System.Drawing.Point(20, 60)
        Me.GroupBox12.Size = New System.Drawing.Size(220, 120)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Text = "GroupBox12"
        Me.GroupBox12.Visible = False
        '
        'GroupBox13
        '
        Me.GroupBox13.Location = New System.Drawing.Point(20, 60)
        Me.GroupBox13.Size = New System.Drawing.Size(220, 120)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Text = "GroupBox13"
        Me.GroupBox13.Visible = False
        '
        'EnableSaveCheck
        '
        Me.EnableSaveCheck.Location = New System.Drawing.Point(20, 60)
        Me.EnableSaveCheck.Size = New System.Drawing.Size(96, 22)
        Me.EnableSaveCheck.Name = "EnableSaveCheck"
        Me.EnableSaveCheck.Text = "Enable Save Check"
        Me.EnableSaveCheck.Visible = False
        '
        'GroupBox10
        '
        Me.GroupBox10.Location = New System.Drawing.Point(20, 60)
        Me.GroupBox10.Size = New System.Drawing.Size(220, 120)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Text = "GroupBox10"
        Me.GroupBox10.Visible = False
        '
        'ImportSttus
        '
        Me.ImportSttus.Location = New System.Drawing.Point(850, 260)
        Me.ImportSttus.Size = New System.Drawing.Size(110, 22)
        Me.ImportSttus.Name = "ImportSttus"
        '
        'SMSActionTextBox
        '
        Me.SMSActionTextBox.Location = New System.Drawing.Point(1060, 410)
        Me.SMSActionTextBox.Size = New System.Drawing.Size(110, 22)
        Me.SMSActionTextBox.Name = "SMSActionTextBox"
        Me.SMSActionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "SMSAction", False))
        '
        'SMSTextTextBox
        '
        Me.SMSTextTextBox.Location = New System.Drawing.Point(430, 440)
        Me.SMSTextTextBox.Size = New System.Drawing.Size(110, 22)
        Me.SMSTextTextBox.Name = "SMSTextTextBox"
        Me.SMSTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "SMSText", False))
        '
        'SMSSendingModeTextBox
        '
        Me.SMSSendingModeTextBox.Location = New System.Drawing.Point(10, 440)
        Me.SMSSendingModeTextBox.Size = New System.Drawing.Size(110, 22)
        Me.SMSSendingModeTextBox.Name = "SMSSendingModeTextBox"
        Me.SMSSendingModeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "SMSSendingMode", False))
        '
        'PartyMOB
        '
        Me.PartyMOB.Location = New System.Drawing.Point(850, 380)
        Me.PartyMOB.Size = New System.Drawing.Size(110, 22)
        Me.PartyMOB.Name = "PartyMOB"
        '
        'VCNoHeadTextBox
        '
        Me.VCNoHeadTextBox.Location = New System.Drawing.Point(10, 500)
        Me.VCNoHeadTextBox.Size = New System.Drawing.Size(110, 22)
        Me.VCNoHeadTextBox.Name = "VCNoHeadTextBox"
        Me.VCNoHeadTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "VCNoHead", False))
        '
        'PrefixTextBox
        '
        Me.PrefixTextBox.Location = New System.Drawing.Point(220, 410)
        Me.PrefixTextBox.Size = New System.Drawing.Size(110, 22)
        Me.PrefixTextBox.Name = "PrefixTextBox"
        Me.PrefixTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "Prefix", False))
        '
        'SuffixTextBox
        '
        Me.SuffixTextBox.Location = New System.Drawing.Point(1060, 440)
        Me.SuffixTextBox.Size = New System.Drawing.Size(110, 22)
        Me.SuffixTextBox.Name = "SuffixTextBox"
        Me.SuffixTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "Suffix", False))
        '
        'SMS
        '
        Me.SMS.Location = New System.Drawing.Point(20, 60)
        Me.SMS.Size = New System.Drawing.Size(220, 120)
        Me.SMS.Name = "SMS"
        Me.SMS.Text = "SMS"
        Me.SMS.Visible = False
        '
        'ItemImagePictureBox1
        '
        Me.ItemImagePictureBox1.Location = New System.Drawing.Point(640, 290)
        Me.ItemImagePictureBox1.Size = New System.Drawing.Size(64, 44)
        Me.ItemImagePictureBox1.Name = "ItemImagePictureBox1"
        Me.ItemImagePictureBox1.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.ItemHeadTblBindingSource, "ItemImage", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, New System.Drawing.Bitmap(1, 1)))
        Me.ItemImagePictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(20, 60)
        Me.ComboBox1.Size = New System.Drawing.Size(130, 24)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Items.AddRange(New Object() {"Discount %", "Discount Amt"})
        Me.ComboBox1.Visible = False
        '
        'CurrConvCheck
        '
        Me.CurrConvCheck.Location = New System.Drawing.Point(794, 64)
        Me.CurrConvCheck.Size = New System.Drawing.Size(96, 22)
        Me.CurrConvCheck.Name = "CurrConvCheck"
        Me.CurrConvCheck.Text = "Curr Conv Check"
        '
        'CurrAmountTextBox
        '
        Me.CurrAmountTextBox.Location = New System.Drawing.Point(20, 60)
        Me.CurrAmountTextBox.Size = New System.Drawing.Size(110, 22)
        Me.CurrAmountTextBox.Name = "CurrAmountTextBox"
        Me.CurrAmountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CurrencyHeadBindingSource, "CurrAmount", False))
        Me.CurrAmountTextBox.Visible = False
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(20, 60)
        Me.Label12.Size = New System.Drawing.Size(90, 20)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Label12"
        Me.Label12.AutoSize = True
        Me.Label12.Visible = False
        '
        'RateBYYY
        '
        Me.RateBYYY.Location = New System.Drawing.Point(20, 60)
        Me.RateBYYY.Size = New System.Drawing.Size(90, 20)
        Me.RateBYYY.Name = "RateBYYY"
        Me.RateBYYY.Text = "Rate BYYY"
        Me.RateBYYY.AutoSize = True
        Me.RateBYYY.Visible = False
        '
        'CurrCMB
        '
        Me.CurrCMB.Location = New System.Drawing.Point(20, 60)
        Me.CurrCMB.Size = New System.Drawing.Size(130, 24)
        Me.CurrCMB.Name = "CurrCMB"
        Me.CurrCMB.DataSource = Me.CurrencyHeadBindingSource
        Me.CurrCMB.DisplayMember = "Currency"
        Me.CurrCMB.Visible = False
        '
        'ExtraAccPnl
        '
        Me.ExtraAccPnl.Location = New System.Drawing.Point(20, 60)
        Me.ExtraAccPnl.Size = New System.Drawing.Size(200, 100)
        Me.ExtraAccPnl.Name = "ExtraAccPnl"
        Me.ExtraAccPnl.Visible = False
        '
        'ExtraAccBBTTN
        '
        Me.ExtraAccBBTTN.Location = New System.Drawing.Point(894, 64)
        Me.ExtraAccBBTTN.Size = New System.Drawing.Size(96, 28)
        Me.ExtraAccBBTTN.Name = "ExtraAccBBTTN"
        Me.ExtraAccBBTTN.Text = "Extra Acc BBTTN"
        '
        'FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip
        '
        Me.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip.Location = New System.Drawing.Point(20, 60)
        Me.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip.Size = New System.Drawing.Size(100, 22)
        Me.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip.Name = "FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip"
        Me.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip.Text = "Fill By Led Sin Voucher Name Led Sin Branch Led Sin Voucher No Tool Strip"
        Me.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip.Visible = False
        '
        'LedgerVoucherTBLDataGridView
        '
        Me.LedgerVoucherTBLDataGridView.Location = New System.Drawing.Point(220, 380)
        Me.LedgerVoucherTBLDataGridView.Size = New System.Drawing.Size(200, 120)
        Me.LedgerVoucherTBLDataGridView.Name = "LedgerVoucherTBLDataGridView"
        '
        'CreateCurrency
        '
        Me.CreateCurrency.Location = New System.Drawing.Point(20, 60)
        Me.CreateCurrency.Size = New System.Drawing.Size(96, 20)
        Me.CreateCurrency.Name = "CreateCurrency"
        Me.CreateCurrency.Text = "Create Currency"
        Me.CreateCurrency.Visible = False
        '
        'HeavyItemListTxt
        '
        Me.HeavyItemListTxt.Location = New System.Drawing.Point(430, 260)
        Me.HeavyItemListTxt.Size = New System.Drawing.Size(110, 22)
        Me.HeavyItemListTxt.Name = "HeavyItemListTxt"
        '
        'FillByItemCodeToolStrip
        '
        Me.FillByItemCodeToolStrip.Location = New System.Drawing.Point(20, 60)
        Me.FillByItemCodeToolStrip.Size = New System.Drawing.Size(100, 22)
        Me.FillByItemCodeToolStrip.Name = "FillByItemCodeToolStrip"
        Me.FillByItemCodeToolStrip.Text = "Fill By Item Code Tool Strip"
        Me.FillByItemCodeToolStrip.Visible = False
        '
        'FillByItemBarcodeToolStrip
        '
        Me.FillByItemBarcodeToolStrip.Location = New System.Drawing.Point(20, 60)
        Me.FillByItemBarcodeToolStrip.Size = New System.Drawing.Size(100, 22)
        Me.FillByItemBarcodeToolStrip.Name = "FillByItemBarcodeToolStrip"
        Me.FillByItemBarcodeToolStrip.Text = "Fill By Item Barcode Tool Strip"
        Me.FillByItemBarcodeToolStrip.Visible = False
        '
        'GroupBox15
        '
        Me.GroupBox15.Location = New System.Drawing.Point(20, 60)
        Me.GroupBox15.Size = New System.Drawing.Size(220, 120)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Text = "GroupBox15"
        Me.GroupBox15.Visible = False
        '
        'VCActivity
        '
        Me.VCActivity.Location = New System.Drawing.Point(994, 64)
        Me.VCActivity.Size = New System.Drawing.Size(96, 28)
        Me.VCActivity.Name = "VCActivity"
        Me.VCActivity.Text = "VCActivity"
        '
        'LinkLabel4
        '
        Me.LinkLabel4.Location = New System.Drawing.Point(20, 60)
        Me.LinkLabel4.Size = New System.Drawing.Size(96, 20)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Text = "LinkLabel4"
        Me.LinkLabel4.Visible = False
        '
        'updatePriceTXT
        '
        Me.updatePriceTXT.Location = New System.Drawing.Point(640, 560)
        Me.updatePriceTXT.Size = New System.Drawing.Size(110, 22)
        Me.updatePriceTXT.Name = "updatePriceTXT"
        '
        'GroupBox16
        '
        Me.GroupBox16.Location = New System.Drawing.Point(20, 60)
        Me.GroupBox16.Size = New System.Drawing.Size(220, 120)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Text = "GroupBox16"
        Me.GroupBox16.Visible = False
        '
        'ImportedFetchTXT
        '
        Me.ImportedFetchTXT.Location = New System.Drawing.Point(1060, 260)
        Me.ImportedFetchTXT.Size = New System.Drawing.Size(110, 22)
        Me.ImportedFetchTXT.Name = "ImportedFetchTXT"
        '
        'GroupBox17
        '
        Me.GroupBox17.Location = New System.Drawing.Point(20, 60)
        Me.GroupBox17.Size = New System.Drawing.Size(220, 120)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Text = "GroupBox17"
        Me.GroupBox17.Visible = False
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(1094, 64)
        Me.Label40.Size = New System.Drawing.Size(90, 20)
        Me.Label40.Name = "Label40"
        Me.Label40.Text = "Label40"
        Me.Label40.AutoSize = True
        '
        'PartyStateCodeTXT
        '
        Me.PartyStateCodeTXT.Location = New System.Drawing.Point(1060, 380)
        Me.PartyStateCodeTXT.Size = New System.Drawing.Size(110, 22)
        Me.PartyStateCodeTXT.Name = "PartyStateCodeTXT"
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(1188, 64)
        Me.Label41.Size = New System.Drawing.Size(90, 20)
        Me.Label41.Name = "Label41"
        Me.Label41.Text = "Label41"
        Me.Label41.AutoSize = True
        '
        'PartyStateTXT
        '
        Me.PartyStateTXT.Location = New System.Drawing.Point(10, 410)
        Me.PartyStateTXT.Size = New System.Drawing.Size(110, 22)
        Me.PartyStateTXT.Name = "PartyStateTXT"
        '
        'GSTTType
        '
        Me.GSTTType.Location = New System.Drawing.Point(20, 60)
        Me.GSTTType.Size = New System.Drawing.Size(90, 20)
        Me.GSTTType.Name = "GSTTType"
        Me.GSTTType.Text = "INTRASTATE - SAME STATE"
        Me.GSTTType.AutoSize = True
        Me.GSTTType.Visible = False
        '
        'GSTBusType
        '
        Me.GSTBusType.Location = New System.Drawing.Point(20, 60)
        Me.GSTBusType.Size = New System.Drawing.Size(90, 20)
        Me.GSTBusType.Name = "GSTBusType"
        Me.GSTBusType.Text = "B to C"
        Me.GSTBusType.AutoSize = True
        Me.GSTBusType.Visible = False
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(20, 60)
        Me.Label42.Size = New System.Drawing.Size(90, 20)
        Me.Label42.Name = "Label42"
        Me.Label42.Text = "Label42"
        Me.Label42.AutoSize = True
        Me.Label42.Visible = False
        '
        'CGSTTotal
        '
        Me.CGSTTotal.Location = New System.Drawing.Point(20, 60)
        Me.CGSTTotal.Size = New System.Drawing.Size(90, 20)
        Me.CGSTTotal.Name = "CGSTTotal"
        Me.CGSTTotal.Text = "0"
        Me.CGSTTotal.Visible = False
        '
        'SGSTTotal
        '
        Me.SGSTTotal.Location = New System.Drawing.Point(20, 60)
        Me.SGSTTotal.Size = New System.Drawing.Size(90, 20)
        Me.SGSTTotal.Name = "SGSTTotal"
        Me.SGSTTotal.Text = "0"
        Me.SGSTTotal.Visible = False
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(20, 60)
        Me.Label53.Size = New System.Drawing.Size(90, 20)
        Me.Label53.Name = "Label53"
        Me.Label53.Text = "Label53"
        Me.Label53.AutoSize = True
        Me.Label53.Visible = False
        '
        'IGSTTotal
        '
        Me.IGSTTotal.Location = New System.Drawing.Point(20, 60)
        Me.IGSTTotal.Size = New System.Drawing.Size(90, 20)
        Me.IGSTTotal.Name = "IGSTTotal"
        Me.IGSTTotal.Text = "0"
        Me.IGSTTotal.Visible = False
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(20, 60)
        Me.Label55.Size = New System.Drawing.Size(90, 20)
        Me.Label55.Name = "Label55"
        Me.Label55.Text = "Label55"
        Me.Label55.AutoSize = True
        Me.Label55.Visible = False
        '
        'CessTotal
        '
        Me.CessTotal.Location = New System.Drawing.Point(20, 60)
        Me.CessTotal.Size = New System.Drawing.Size(90, 20)
        Me.CessTotal.Name = "CessTotal"
        Me.CessTotal.Text = "0"
        Me.CessTotal.Visible = False
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(20, 60)
        Me.Label57.Size = New System.Drawing.Size(90, 20)
        Me.Label57.Name = "Label57"
        Me.Label57.Text = "Label57"
        Me.Label57.AutoSize = True
        Me.Label57.Visible = False
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(20, 60)
        Me.Label51.Size = New System.Drawing.Size(90, 20)
        Me.Label51.Name = "Label51"
        Me.Label51.Text = "Label51"
        Me.Label51.AutoSize = True
        Me.Label51.Visible = False
        '
        'OutstandingLBL
        '
        Me.OutstandingLBL.Location = New System.Drawing.Point(4, 96)
        Me.OutstandingLBL.Size = New System.Drawing.Size(90, 20)
        Me.OutstandingLBL.Name = "OutstandingLBL"
        Me.OutstandingLBL.Text = "0"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(98, 96)
        Me.Label19.Size = New System.Drawing.Size(90, 20)
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "Label19"
        Me.Label19.AutoSize = True
        '
        'CreditLimitLBL
        '
        Me.CreditLimitLBL.Location = New System.Drawing.Point(192, 96)
        Me.CreditLimitLBL.Size = New System.Drawing.Size(90, 20)
        Me.CreditLimitLBL.Name = "CreditLimitLBL"
        Me.CreditLimitLBL.Text = "0"
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(286, 96)
        Me.Label52.Size = New System.Drawing.Size(90, 20)
        Me.Label52.Name = "Label52"
        Me.Label52.Text = "Label52"
        Me.Label52.AutoSize = True
        '
        'LimitPermissonLBL
        '
        Me.LimitPermissonLBL.Location = New System.Drawing.Point(380, 96)
        Me.LimitPermissonLBL.Size = New System.Drawing.Size(90, 20)
        Me.LimitPermissonLBL.Name = "LimitPermissonLBL"
        Me.LimitPermissonLBL.Text = "Limit Permisson"
        Me.LimitPermissonLBL.AutoSize = True
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(474, 96)
        Me.Label54.Size = New System.Drawing.Size(90, 20)
        Me.Label54.Name = "Label54"
        Me.Label54.Text = "Label54"
        Me.Label54.AutoSize = True
        '
        'LedgerMainTBLDataGridView
        '
        Me.LedgerMainTBLDataGridView.Location = New System.Drawing.Point(10, 380)
        Me.LedgerMainTBLDataGridView.Size = New System.Drawing.Size(200, 120)
        Me.LedgerMainTBLDataGridView.Name = "LedgerMainTBLDataGridView"
        '
        'GroupBox18
        '
        Me.GroupBox18.Location = New System.Drawing.Point(20, 60)
        Me.GroupBox18.Size = New System.Drawing.Size(220, 120)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Text = "GroupBox18"
        Me.GroupBox18.Visible = False
        '
        'DateLimitPicker
        '
        Me.DateLimitPicker.Location = New System.Drawing.Point(568, 96)
        Me.DateLimitPicker.Size = New System.Drawing.Size(120, 22)
        Me.DateLimitPicker.Name = "DateLimitPicker"
        Me.DateLimitPicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateLimitPicker.CustomFormat = "dd/MM/yyyy"
        '
        'CreditDaysIFExceed
        '
        Me.CreditDaysIFExceed.Location = New System.Drawing.Point(692, 96)
        Me.CreditDaysIFExceed.Size = New System.Drawing.Size(90, 20)
        Me.CreditDaysIFExceed.Name = "CreditDaysIFExceed"
        Me.CreditDaysIFExceed.Text = "Credit Days IFExceed"
        Me.CreditDaysIFExceed.AutoSize = True
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(786, 96)
        Me.Label59.Size = New System.Drawing.Size(90, 20)
        Me.Label59.Name = "Label59"
        Me.Label59.Text = "Label59"
        Me.Label59.AutoSize = True
        '
        'CreditDaysTxt
        '
        Me.CreditDaysTxt.Location = New System.Drawing.Point(880, 96)
        Me.CreditDaysTxt.Size = New System.Drawing.Size(90, 20)
        Me.CreditDaysTxt.Name = "CreditDaysTxt"
        Me.CreditDaysTxt.Text = "0"
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(974, 96)
        Me.Label58.Size = New System.Drawing.Size(90, 20)
        Me.Label58.Name = "Label58"
        Me.Label58.Text = "Label58"
        Me.Label58.AutoSize = True
        '
        'PartyType
        '
        Me.PartyType.Location = New System.Drawing.Point(1068, 96)
        Me.PartyType.Size = New System.Drawing.Size(90, 20)
        Me.PartyType.Name = "PartyType"
        Me.PartyType.Text = "Party Type"
        Me.PartyType.AutoSize = True
        '
        'TodayPiicker
        '
        Me.TodayPiicker.Location = New System.Drawing.Point(1162, 96)
        Me.TodayPiicker.Size = New System.Drawing.Size(120, 22)
        Me.TodayPiicker.Name = "TodayPiicker"
        Me.TodayPiicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.TodayPiicker.CustomFormat = "dd/MM/yyyy"
        '
        'DaysDifr
        '
        Me.DaysDifr.Location = New System.Drawing.Point(4, 122)
        Me.DaysDifr.Size = New System.Drawing.Size(90, 20)
        Me.DaysDifr.Name = "DaysDifr"
        Me.DaysDifr.Text = "Days Difr"
        Me.DaysDifr.AutoSize = True
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(98, 122)
        Me.Label56.Size = New System.Drawing.Size(90, 20)
        Me.Label56.Name = "Label56"
        Me.Label56.Text = "Label56"
        Me.Label56.AutoSize = True
        '
        'ItemHeadTblDataGridView
        '
        Me.ItemHeadTblDataGridView.Location = New System.Drawing.Point(200, 190)
        Me.ItemHeadTblDataGridView.Size = New System.Drawing.Size(900, 220)
        Me.ItemHeadTblDataGridView.Name = "ItemHeadTblDataGridView"
        Me.ItemHeadTblDataGridView.Visible = False
        '
        'LedStatementLockDateDateTimePicker
        '
        Me.LedStatementLockDateDateTimePicker.Location = New System.Drawing.Point(430, 350)
        Me.LedStatementLockDateDateTimePicker.Size = New System.Drawing.Size(120, 22)
        Me.LedStatementLockDateDateTimePicker.Name = "LedStatementLockDateDateTimePicker"
        Me.LedStatementLockDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.LedStatementLockDateDateTimePicker.CustomFormat = "dd/MM/yyyy"
        ' Mono's Binding constructor drops formattingEnabled; set again so a NULL lock date is skipped for this
        ' control instead of stopping the push to the other cash-ledger controls.
        Me.LedStatementLockDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.LedgerHeadTblBindingSource, "LedStatementLockDate", True) With {.FormattingEnabled = True})
        '
        'LedStatementLockStatusTextBox
        '
        Me.LedStatementLockStatusTextBox.Location = New System.Drawing.Point(850, 350)
        Me.LedStatementLockStatusTextBox.Size = New System.Drawing.Size(110, 22)
        Me.LedStatementLockStatusTextBox.Name = "LedStatementLockStatusTextBox"
        Me.LedStatementLockStatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedStatementLockStatus", False))
        '
        'GroupBox19
        '
        Me.GroupBox19.Location = New System.Drawing.Point(20, 60)
        Me.GroupBox19.Size = New System.Drawing.Size(220, 120)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Text = "GroupBox19"
        Me.GroupBox19.Visible = False
        '
        'LedStatementLockDateDateTimePicker1
        '
        Me.LedStatementLockDateDateTimePicker1.Location = New System.Drawing.Point(640, 350)
        Me.LedStatementLockDateDateTimePicker1.Size = New System.Drawing.Size(120, 22)
        Me.LedStatementLockDateDateTimePicker1.Name = "LedStatementLockDateDateTimePicker1"
        Me.LedStatementLockDateDateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.LedStatementLockDateDateTimePicker1.CustomFormat = "dd/MM/yyyy"
        Me.LedStatementLockDateDateTimePicker1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.LedgerHeadTblBindingSource1, "LedStatementLockDate", True))
        '
        'LedStatementLockStatusTextBox1
        '
        Me.LedStatementLockStatusTextBox1.Location = New System.Drawing.Point(1060, 350)
        Me.LedStatementLockStatusTextBox1.Size = New System.Drawing.Size(110, 22)
        Me.LedStatementLockStatusTextBox1.Name = "LedStatementLockStatusTextBox1"
        Me.LedStatementLockStatusTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource1, "LedStatementLockStatus", False))
        '
        'touchbtn
        '
        Me.touchbtn.Location = New System.Drawing.Point(192, 122)
        Me.touchbtn.Size = New System.Drawing.Size(96, 28)
        Me.touchbtn.Name = "touchbtn"
        Me.touchbtn.Text = "touchbtn"
        '
        'bvvcnm
        '
        Me.bvvcnm.Location = New System.Drawing.Point(850, 500)
        Me.bvvcnm.Size = New System.Drawing.Size(110, 22)
        Me.bvvcnm.Name = "bvvcnm"
        '
        'PartyBal
        '
        Me.PartyBal.Location = New System.Drawing.Point(292, 122)
        Me.PartyBal.Size = New System.Drawing.Size(96, 28)
        Me.PartyBal.Name = "PartyBal"
        Me.PartyBal.Text = "Party Bal"
        '
        'ProjectRefLbl
        '
        Me.ProjectRefLbl.Location = New System.Drawing.Point(392, 122)
        Me.ProjectRefLbl.Size = New System.Drawing.Size(110, 22)
        Me.ProjectRefLbl.Name = "ProjectRefLbl"
        '
        'projectNameChkTxt
        '
        Me.projectNameChkTxt.Location = New System.Drawing.Point(220, 530)
        Me.projectNameChkTxt.Size = New System.Drawing.Size(110, 22)
        Me.projectNameChkTxt.Name = "projectNameChkTxt"
        '
        'TaxSummaryTBLDataGridView
        '
        Me.TaxSummaryTBLDataGridView.Location = New System.Drawing.Point(10, 470)
        Me.TaxSummaryTBLDataGridView.Size = New System.Drawing.Size(200, 120)
        Me.TaxSummaryTBLDataGridView.Name = "TaxSummaryTBLDataGridView"
        '
        'TaxSummaryBtn
        '
        Me.TaxSummaryBtn.Location = New System.Drawing.Point(506, 122)
        Me.TaxSummaryBtn.Size = New System.Drawing.Size(96, 28)
        Me.TaxSummaryBtn.Name = "TaxSummaryBtn"
        Me.TaxSummaryBtn.Text = "Tax Summary"
        '
        'GroupBox20
        '
        Me.GroupBox20.Location = New System.Drawing.Point(20, 60)
        Me.GroupBox20.Size = New System.Drawing.Size(220, 120)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Text = "GroupBox20"
        Me.GroupBox20.Visible = False
        '
        'SMSTemplateIDTextBox
        '
        Me.SMSTemplateIDTextBox.Location = New System.Drawing.Point(220, 440)
        Me.SMSTemplateIDTextBox.Size = New System.Drawing.Size(110, 22)
        Me.SMSTemplateIDTextBox.Name = "SMSTemplateIDTextBox"
        Me.SMSTemplateIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "SMSTemplateID", False))
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.InWords2)
        Me.GroupBox21.Controls.Add(Me.InWordsMinor2)
        Me.GroupBox21.Controls.Add(Me.InWordsMajorTxt2)
        Me.GroupBox21.Controls.Add(Me.MinorTxt2)
        Me.GroupBox21.Controls.Add(Me.finddot2)
        Me.GroupBox21.Controls.Add(Me.RightTextBox2)
        Me.GroupBox21.Controls.Add(Me.LenTextBox2)
        Me.GroupBox21.Controls.Add(Me.Button13)
        Me.GroupBox21.Controls.Add(Me.MajorTxt2)
        Me.GroupBox21.Controls.Add(Me.LoadLetterTxt2)
        Me.GroupBox21.Controls.Add(Me.FullAmtTxt2)
        Me.GroupBox21.Location = New System.Drawing.Point(20, 60)
        Me.GroupBox21.Size = New System.Drawing.Size(420, 130)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Text = "GroupBox21"
        Me.GroupBox21.Visible = False
        '
        'InWords2
        '
        Me.InWords2.Location = New System.Drawing.Point(4, 4)
        Me.InWords2.Size = New System.Drawing.Size(110, 22)
        Me.InWords2.Name = "InWords2"
        '
        'InWordsMinor2
        '
        Me.InWordsMinor2.Location = New System.Drawing.Point(118, 4)
        Me.InWordsMinor2.Size = New System.Drawing.Size(110, 22)
        Me.InWordsMinor2.Name = "InWordsMinor2"
        '
        'InWordsMajorTxt2
        '
        Me.InWordsMajorTxt2.Location = New System.Drawing.Point(232, 4)
        Me.InWordsMajorTxt2.Size = New System.Drawing.Size(110, 22)
        Me.InWordsMajorTxt2.Name = "InWordsMajorTxt2"
        '
        'MinorTxt2
        '
        Me.MinorTxt2.Location = New System.Drawing.Point(4, 30)
        Me.MinorTxt2.Size = New System.Drawing.Size(110, 22)
        Me.MinorTxt2.Name = "MinorTxt2"
        '
        'finddot2
        '
        Me.finddot2.Location = New System.Drawing.Point(118, 30)
        Me.finddot2.Size = New System.Drawing.Size(110, 22)
        Me.finddot2.Name = "finddot2"
        '
        'RightTextBox2
        '
        Me.RightTextBox2.Location = New System.Drawing.Point(232, 30)
        Me.RightTextBox2.Size = New System.Drawing.Size(110, 22)
        Me.RightTextBox2.Name = "RightTextBox2"
        '
        'LenTextBox2
        '
        Me.LenTextBox2.Location = New System.Drawing.Point(4, 56)
        Me.LenTextBox2.Size = New System.Drawing.Size(110, 22)
        Me.LenTextBox2.Name = "LenTextBox2"
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(118, 56)
        Me.Button13.Size = New System.Drawing.Size(96, 28)
        Me.Button13.Name = "Button13"
        Me.Button13.Text = "Button13"
        '
        'MajorTxt2
        '
        Me.MajorTxt2.Location = New System.Drawing.Point(218, 56)
        Me.MajorTxt2.Size = New System.Drawing.Size(110, 22)
        Me.MajorTxt2.Name = "MajorTxt2"
        '
        'LoadLetterTxt2
        '
        Me.LoadLetterTxt2.Location = New System.Drawing.Point(4, 88)
        Me.LoadLetterTxt2.Size = New System.Drawing.Size(110, 22)
        Me.LoadLetterTxt2.Name = "LoadLetterTxt2"
        '
        'FullAmtTxt2
        '
        Me.FullAmtTxt2.Location = New System.Drawing.Point(118, 88)
        Me.FullAmtTxt2.Size = New System.Drawing.Size(110, 22)
        Me.FullAmtTxt2.Name = "FullAmtTxt2"
        '
        'CurrInwMinorTextBox
        '
        Me.CurrInwMinorTextBox.Location = New System.Drawing.Point(850, 230)
        Me.CurrInwMinorTextBox.Size = New System.Drawing.Size(110, 22)
        Me.CurrInwMinorTextBox.Name = "CurrInwMinorTextBox"
        Me.CurrInwMinorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CurrencyHeadBindingSource, "CurrInwMinor", False))
        '
        'CurrInwMajorTextBox
        '
        Me.CurrInwMajorTextBox.Location = New System.Drawing.Point(640, 230)
        Me.CurrInwMajorTextBox.Size = New System.Drawing.Size(110, 22)
        Me.CurrInwMajorTextBox.Name = "CurrInwMajorTextBox"
        Me.CurrInwMajorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CurrencyHeadBindingSource, "CurrInwMajor", False))
        '
        'OtherCurrencyNetAmt
        '
        Me.OtherCurrencyNetAmt.Location = New System.Drawing.Point(20, 60)
        Me.OtherCurrencyNetAmt.Size = New System.Drawing.Size(90, 20)
        Me.OtherCurrencyNetAmt.Name = "OtherCurrencyNetAmt"
        Me.OtherCurrencyNetAmt.Text = "0"
        Me.OtherCurrencyNetAmt.Visible = False
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(20, 60)
        Me.Label60.Size = New System.Drawing.Size(90, 20)
        Me.Label60.Name = "Label60"
        Me.Label60.Text = "Label60"
        Me.Label60.AutoSize = True
        Me.Label60.Visible = False
        '
        'CurrDecimalPlaceTextBox
        '
        Me.CurrDecimalPlaceTextBox.Location = New System.Drawing.Point(430, 230)
        Me.CurrDecimalPlaceTextBox.Size = New System.Drawing.Size(110, 22)
        Me.CurrDecimalPlaceTextBox.Name = "CurrDecimalPlaceTextBox"
        Me.CurrDecimalPlaceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CurrencyHeadBindingSource, "CurrDecimalPlace", False))
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(20, 60)
        Me.Panel2.Size = New System.Drawing.Size(200, 100)
        Me.Panel2.Name = "Panel2"
        '
        'Panel8
        '
        Me.Panel8.Location = New System.Drawing.Point(20, 60)
        Me.Panel8.Size = New System.Drawing.Size(200, 100)
        Me.Panel8.Name = "Panel8"
        '
        'Panel11
        '
        Me.Panel11.Location = New System.Drawing.Point(20, 60)
        Me.Panel11.Size = New System.Drawing.Size(200, 100)
        Me.Panel11.Name = "Panel11"
        '
        'Panel10
        '
        Me.Panel10.Location = New System.Drawing.Point(20, 60)
        Me.Panel10.Size = New System.Drawing.Size(200, 100)
        Me.Panel10.Name = "Panel10"
        '
        'Panel15
        '
        Me.Panel15.Location = New System.Drawing.Point(20, 60)
        Me.Panel15.Size = New System.Drawing.Size(200, 100)
        Me.Panel15.Name = "Panel15"
        '
        'Panel24
        '
        Me.Panel24.Location = New System.Drawing.Point(20, 60)
        Me.Panel24.Size = New System.Drawing.Size(200, 100)
        Me.Panel24.Name = "Panel24"
        '
        'Panel30
        '
        Me.Panel30.Location = New System.Drawing.Point(20, 60)
        Me.Panel30.Size = New System.Drawing.Size(200, 100)
        Me.Panel30.Name = "Panel30"
        '
        'MessageLBL
        '
        Me.MessageLBL.Location = New System.Drawing.Point(606, 122)
        Me.MessageLBL.Size = New System.Drawing.Size(90, 20)
        Me.MessageLBL.Name = "MessageLBL"
        Me.MessageLBL.Text = "Message"
        Me.MessageLBL.AutoSize = True
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(700, 122)
        Me.Label17.Size = New System.Drawing.Size(90, 20)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "Label17"
        Me.Label17.AutoSize = True
        '
        'NarrationBtn
        '
        Me.NarrationBtn.Location = New System.Drawing.Point(794, 122)
        Me.NarrationBtn.Size = New System.Drawing.Size(96, 28)
        Me.NarrationBtn.Name = "NarrationBtn"
        Me.NarrationBtn.Text = "Narration"
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(894, 122)
        Me.Button29.Size = New System.Drawing.Size(96, 28)
        Me.Button29.Name = "Button29"
        Me.Button29.Text = "Button29"
        '
        'GroupBox22
        '
        Me.GroupBox22.Location = New System.Drawing.Point(20, 60)
        Me.GroupBox22.Size = New System.Drawing.Size(220, 120)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Text = "GroupBox22"
        Me.GroupBox22.Visible = False
        '
        'MRPRatePercentageTextBox
        '
        Me.MRPRatePercentageTextBox.Location = New System.Drawing.Point(430, 380)
        Me.MRPRatePercentageTextBox.Size = New System.Drawing.Size(110, 22)
        Me.MRPRatePercentageTextBox.Name = "MRPRatePercentageTextBox"
        Me.MRPRatePercentageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemHeadSettingsBindingSource, "MRPRatePercentage", False))
        '
        'WholeSaleRatePercentageTextBox
        '
        Me.WholeSaleRatePercentageTextBox.Location = New System.Drawing.Point(640, 500)
        Me.WholeSaleRatePercentageTextBox.Size = New System.Drawing.Size(110, 22)
        Me.WholeSaleRatePercentageTextBox.Name = "WholeSaleRatePercentageTextBox"
        Me.WholeSaleRatePercentageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemHeadSettingsBindingSource, "WholeSaleRatePercentage", False))
        '
        'SalesRatePercentageTextBox
        '
        Me.SalesRatePercentageTextBox.Location = New System.Drawing.Point(640, 440)
        Me.SalesRatePercentageTextBox.Size = New System.Drawing.Size(110, 22)
        Me.SalesRatePercentageTextBox.Name = "SalesRatePercentageTextBox"
        Me.SalesRatePercentageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemHeadSettingsBindingSource, "SalesRatePercentage", False))
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(994, 122)
        Me.Label62.Size = New System.Drawing.Size(90, 20)
        Me.Label62.Name = "Label62"
        Me.Label62.Text = "Label62"
        Me.Label62.AutoSize = True
        '
        'GroupBox23
        '
        Me.GroupBox23.Location = New System.Drawing.Point(20, 60)
        Me.GroupBox23.Size = New System.Drawing.Size(220, 120)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Text = "GroupBox23"
        Me.GroupBox23.Visible = False
        '
        'QrTxt
        '
        Me.QrTxt.Location = New System.Drawing.Point(850, 410)
        Me.QrTxt.Size = New System.Drawing.Size(110, 22)
        Me.QrTxt.Name = "QrTxt"
        '
        'QrPic
        '
        Me.QrPic.Location = New System.Drawing.Point(1088, 122)
        Me.QrPic.Size = New System.Drawing.Size(64, 44)
        Me.QrPic.Name = "QrPic"
        Me.QrPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'QrBtn
        '
        Me.QrBtn.Location = New System.Drawing.Point(1156, 122)
        Me.QrBtn.Size = New System.Drawing.Size(96, 28)
        Me.QrBtn.Name = "QrBtn"
        Me.QrBtn.Text = "Qr"
        '
        'VoucherQRcodePictureBox
        '
        Me.VoucherQRcodePictureBox.Location = New System.Drawing.Point(220, 500)
        Me.VoucherQRcodePictureBox.Size = New System.Drawing.Size(64, 44)
        Me.VoucherQRcodePictureBox.Name = "VoucherQRcodePictureBox"
        Me.VoucherQRcodePictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.VoucherSettingTBLBindingSource, "VoucherQRcode", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, New System.Drawing.Bitmap(1, 1)))
        Me.VoucherQRcodePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(4, 170)
        Me.Label66.Size = New System.Drawing.Size(90, 20)
        Me.Label66.Name = "Label66"
        Me.Label66.Text = "Label66"
        Me.Label66.AutoSize = True
        '
        'NextDueCmb
        '
        Me.NextDueCmb.Location = New System.Drawing.Point(98, 170)
        Me.NextDueCmb.Size = New System.Drawing.Size(120, 22)
        Me.NextDueCmb.Name = "NextDueCmb"
        Me.NextDueCmb.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.NextDueCmb.CustomFormat = "dd/MM/yyyy"
        '
        'GroupBox24
        '
        Me.GroupBox24.Location = New System.Drawing.Point(20, 60)
        Me.GroupBox24.Size = New System.Drawing.Size(220, 120)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Text = "GroupBox24"
        Me.GroupBox24.Visible = False
        '
        'ShortKKeyBtn
        '
        Me.ShortKKeyBtn.Location = New System.Drawing.Point(222, 170)
        Me.ShortKKeyBtn.Size = New System.Drawing.Size(96, 28)
        Me.ShortKKeyBtn.Name = "ShortKKeyBtn"
        Me.ShortKKeyBtn.Text = "Short KKey"
        '
        'selecteditem
        '
        Me.selecteditem.Location = New System.Drawing.Point(1060, 530)
        Me.selecteditem.Size = New System.Drawing.Size(90, 20)
        Me.selecteditem.Name = "selecteditem"
        Me.selecteditem.Text = "selecteditem"
        Me.selecteditem.AutoSize = True
        '
        'GroupBox25
        '
        Me.GroupBox25.Location = New System.Drawing.Point(20, 60)
        Me.GroupBox25.Size = New System.Drawing.Size(220, 120)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Text = "GroupBox25"
        Me.GroupBox25.Visible = False
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(322, 170)
        Me.CheckBox1.Size = New System.Drawing.Size(96, 22)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Text = "CheckBox1"
        '
        'ParOtstLbl
        '
        Me.ParOtstLbl.Location = New System.Drawing.Point(422, 170)
        Me.ParOtstLbl.Size = New System.Drawing.Size(90, 20)
        Me.ParOtstLbl.Name = "ParOtstLbl"
        Me.ParOtstLbl.Text = "Par Otst"
        Me.ParOtstLbl.AutoSize = True
        '
        'TempRoundTxt
        '
        Me.TempRoundTxt.Location = New System.Drawing.Point(430, 470)
        Me.TempRoundTxt.Size = New System.Drawing.Size(110, 22)
        Me.TempRoundTxt.Name = "TempRoundTxt"
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(516, 170)
        Me.Label69.Size = New System.Drawing.Size(90, 20)
        Me.Label69.Name = "Label69"
        Me.Label69.Text = "Label69"
        Me.Label69.AutoSize = True
        '
        'untickvalue
        '
        Me.untickvalue.Location = New System.Drawing.Point(430, 560)
        Me.untickvalue.Size = New System.Drawing.Size(90, 20)
        Me.untickvalue.Name = "untickvalue"
        Me.untickvalue.Text = "untickvalue"
        Me.untickvalue.AutoSize = True
        '
        'tickvalue
        '
        Me.tickvalue.Location = New System.Drawing.Point(10, 560)
        Me.tickvalue.Size = New System.Drawing.Size(90, 20)
        Me.tickvalue.Name = "tickvalue"
        Me.tickvalue.Text = "tickvalue"
        Me.tickvalue.AutoSize = True
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(610, 170)
        Me.CheckBox3.Size = New System.Drawing.Size(96, 22)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Text = "CheckBox3"
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(710, 170)
        Me.CheckBox2.Size = New System.Drawing.Size(96, 22)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Text = "CheckBox2"
        '
        'rawcostbtn
        '
        Me.rawcostbtn.Location = New System.Drawing.Point(810, 170)
        Me.rawcostbtn.Size = New System.Drawing.Size(96, 28)
        Me.rawcostbtn.Name = "rawcostbtn"
        Me.rawcostbtn.Text = "rawcostbtn"
        '
        'rawmaterialcosttxt
        '
        Me.rawmaterialcosttxt.Location = New System.Drawing.Point(430, 530)
        Me.rawmaterialcosttxt.Size = New System.Drawing.Size(110, 22)
        Me.rawmaterialcosttxt.Name = "rawmaterialcosttxt"
        '
        'Panel46
        '
        Me.Panel46.Location = New System.Drawing.Point(20, 60)
        Me.Panel46.Size = New System.Drawing.Size(200, 100)
        Me.Panel46.Name = "Panel46"
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(910, 170)
        Me.Label70.Size = New System.Drawing.Size(90, 20)
        Me.Label70.Name = "Label70"
        Me.Label70.Text = "Label70"
        Me.Label70.AutoSize = True
        '
        'DueDatePicker
        '
        Me.DueDatePicker.Location = New System.Drawing.Point(1004, 170)
        Me.DueDatePicker.Size = New System.Drawing.Size(120, 22)
        Me.DueDatePicker.Name = "DueDatePicker"
        Me.DueDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DueDatePicker.CustomFormat = "dd/MM/yyyy"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(1128, 170)
        Me.Label26.Size = New System.Drawing.Size(90, 20)
        Me.Label26.Name = "Label26"
        Me.Label26.Text = "Label26"
        Me.Label26.AutoSize = True
        '
        'FreeLimitBTN
        '
        Me.FreeLimitBTN.Location = New System.Drawing.Point(1222, 170)
        Me.FreeLimitBTN.Size = New System.Drawing.Size(96, 28)
        Me.FreeLimitBTN.Name = "FreeLimitBTN"
        Me.FreeLimitBTN.Text = "Free Limit"
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.Label71)
        Me.GroupBox26.Controls.Add(Me.Label72)
        Me.GroupBox26.Controls.Add(Me.Label73)
        Me.GroupBox26.Controls.Add(Me.Label74)
        Me.GroupBox26.Controls.Add(Me.Label75)
        Me.GroupBox26.Controls.Add(Me.Label76)
        Me.GroupBox26.Controls.Add(Me.Label77)
        Me.GroupBox26.Controls.Add(Me.Label78)
        Me.GroupBox26.Controls.Add(Me.Label79)
        Me.GroupBox26.Controls.Add(Me.Label80)
        Me.GroupBox26.Controls.Add(Me.RefTxt1)
        Me.GroupBox26.Controls.Add(Me.RefTxt2)
        Me.GroupBox26.Controls.Add(Me.RefTxt3)
        Me.GroupBox26.Controls.Add(Me.RefTxt4)
        Me.GroupBox26.Controls.Add(Me.RefTxt5)
        Me.GroupBox26.Controls.Add(Me.RefTxt6)
        Me.GroupBox26.Controls.Add(Me.RefTxt7)
        Me.GroupBox26.Controls.Add(Me.RefTxt8)
        Me.GroupBox26.Controls.Add(Me.RefTxt9)
        Me.GroupBox26.Controls.Add(Me.RefTxt10)
        Me.GroupBox26.Location = New System.Drawing.Point(20, 60)
        Me.GroupBox26.Size = New System.Drawing.Size(420, 190)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Text = "GroupBox26"
        Me.GroupBox26.Visible = False
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(4, 4)
        Me.Label73.Size = New System.Drawing.Size(90, 20)
        Me.Label73.Name = "Label73"
        Me.Label73.Text = "Label73"
        Me.Label73.AutoSize = True
        '
        'RefTxt3
        '
        Me.RefTxt3.Location = New System.Drawing.Point(98, 4)
        Me.RefTxt3.Size = New System.Drawing.Size(110, 22)
        Me.RefTxt3.Name = "RefTxt3"
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(212, 4)
        Me.Label72.Size = New System.Drawing.Size(90, 20)
        Me.Label72.Name = "Label72"
        Me.Label72.Text = "Label72"
        Me.Label72.AutoSize = True
        '
        'RefTxt2
        '
        Me.RefTxt2.Location = New System.Drawing.Point(4, 30)
        Me.RefTxt2.Size = New System.Drawing.Size(110, 22)
        Me.RefTxt2.Name = "RefTxt2"
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(118, 30)
        Me.Label71.Size = New System.Drawing.Size(90, 20)
        Me.Label71.Name = "Label71"
        Me.Label71.Text = "Label71"
        Me.Label71.AutoSize = True
        '
        'RefTxt1
        '
        Me.RefTxt1.Location = New System.Drawing.Point(212, 30)
        Me.RefTxt1.Size = New System.Drawing.Size(110, 22)
        Me.RefTxt1.Name = "RefTxt1"
        '
        'Label80
        '
        Me.Label80.Location = New System.Drawing.Point(4, 56)
        Me.Label80.Size = New System.Drawing.Size(90, 20)
        Me.Label80.Name = "Label80"
        Me.Label80.Text = "Label80"
        Me.Label80.AutoSize = True
        '
        'RefTxt10
        '
        Me.RefTxt10.Location = New System.Drawing.Point(98, 56)
        Me.RefTxt10.Size = New System.Drawing.Size(110, 22)
        Me.RefTxt10.Name = "RefTxt10"
        '
        'Label79
        '
        Me.Label79.Location = New System.Drawing.Point(212, 56)
        Me.Label79.Size = New System.Drawing.Size(90, 20)
        Me.Label79.Name = "Label79"
        Me.Label79.Text = "Label79"
        Me.Label79.AutoSize = True
        '
        'RefTxt9
        '
        Me.RefTxt9.Location = New System.Drawing.Point(4, 82)
        Me.RefTxt9.Size = New System.Drawing.Size(110, 22)
        Me.RefTxt9.Name = "RefTxt9"
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(118, 82)
        Me.Label78.Size = New System.Drawing.Size(90, 20)
        Me.Label78.Name = "Label78"
        Me.Label78.Text = "Label78"
        Me.Label78.AutoSize = True
        '
        'RefTxt8
        '
        Me.RefTxt8.Location = New System.Drawing.Point(212, 82)
        Me.RefTxt8.Size = New System.Drawing.Size(110, 22)
        Me.RefTxt8.Name = "RefTxt8"
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(4, 108)
        Me.Label77.Size = New System.Drawing.Size(90, 20)
        Me.Label77.Name = "Label77"
        Me.Label77.Text = "Label77"
        Me.Label77.AutoSize = True
        '
        'RefTxt7
        '
        Me.RefTxt7.Location = New System.Drawing.Point(98, 108)
        Me.RefTxt7.Size = New System.Drawing.Size(110, 22)
        Me.RefTxt7.Name = "RefTxt7"
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(212, 108)
        Me.Label76.Size = New System.Drawing.Size(90, 20)
        Me.Label76.Name = "Label76"
        Me.Label76.Text = "Label76"
        Me.Label76.AutoSize = True
        '
        'RefTxt6
        '
        Me.RefTxt6.Location = New System.Drawing.Point(4, 134)
        Me.RefTxt6.Size = New System.Drawing.Size(110, 22)
        Me.RefTxt6.Name = "RefTxt6"
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(118, 134)
        Me.Label75.Size = New System.Drawing.Size(90, 20)
        Me.Label75.Name = "Label75"
        Me.Label75.Text = "Label75"
        Me.Label75.AutoSize = True
        '
        'RefTxt5
        '
        Me.RefTxt5.Location = New System.Drawing.Point(212, 134)
        Me.RefTxt5.Size = New System.Drawing.Size(110, 22)
        Me.RefTxt5.Name = "RefTxt5"
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(4, 160)
        Me.Label74.Size = New System.Drawing.Size(90, 20)
        Me.Label74.Name = "Label74"
        Me.Label74.Text = "Label74"
        Me.Label74.AutoSize = True
        '
        'RefTxt4
        '
        Me.RefTxt4.Location = New System.Drawing.Point(98, 160)
        Me.RefTxt4.Size = New System.Drawing.Size(110, 22)
        Me.RefTxt4.Name = "RefTxt4"
        '
        'CusRefBtn
        '
        Me.CusRefBtn.Location = New System.Drawing.Point(4, 202)
        Me.CusRefBtn.Size = New System.Drawing.Size(96, 28)
        Me.CusRefBtn.Name = "CusRefBtn"
        Me.CusRefBtn.Text = "Cus Ref"
        '
        'convinfolbl
        '
        Me.convinfolbl.Location = New System.Drawing.Point(20, 60)
        Me.convinfolbl.Size = New System.Drawing.Size(90, 20)
        Me.convinfolbl.Name = "convinfolbl"
        Me.convinfolbl.Text = "convinfolbl"
        Me.convinfolbl.AutoSize = True
        Me.convinfolbl.Visible = False
        '
        'BranchStockBtn
        '
        Me.BranchStockBtn.Location = New System.Drawing.Point(104, 202)
        Me.BranchStockBtn.Size = New System.Drawing.Size(96, 28)
        Me.BranchStockBtn.Name = "BranchStockBtn"
        Me.BranchStockBtn.Text = "Branch Stock"
        '
        'LocationStockBtn
        '
        Me.LocationStockBtn.Location = New System.Drawing.Point(204, 202)
        Me.LocationStockBtn.Size = New System.Drawing.Size(96, 28)
        Me.LocationStockBtn.Name = "LocationStockBtn"
        Me.LocationStockBtn.Text = "Location Stock"
        '
        'BarcodePICPictureBox
        '
        Me.BarcodePICPictureBox.Location = New System.Drawing.Point(220, 200)
        Me.BarcodePICPictureBox.Size = New System.Drawing.Size(64, 44)
        Me.BarcodePICPictureBox.Name = "BarcodePICPictureBox"
        Me.BarcodePICPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.BarcodeImageTblBindingSource, "BarcodePIC", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, New System.Drawing.Bitmap(1, 1)))
        Me.BarcodePICPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'GroupBox27
        '
        Me.GroupBox27.Location = New System.Drawing.Point(20, 60)
        Me.GroupBox27.Size = New System.Drawing.Size(220, 120)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Text = "GroupBox27"
        Me.GroupBox27.Visible = False
        '
        'roundAmttxt
        '
        Me.roundAmttxt.Location = New System.Drawing.Point(640, 530)
        Me.roundAmttxt.Size = New System.Drawing.Size(110, 22)
        Me.roundAmttxt.Name = "roundAmttxt"
        '
        'roundSymboltxt
        '
        Me.roundSymboltxt.Location = New System.Drawing.Point(850, 530)
        Me.roundSymboltxt.Size = New System.Drawing.Size(110, 22)
        Me.roundSymboltxt.Name = "roundSymboltxt"
        '
        'btndelline
        '
        Me.btndelline.Location = New System.Drawing.Point(304, 202)
        Me.btndelline.Size = New System.Drawing.Size(96, 28)
        Me.btndelline.Name = "btndelline"
        Me.btndelline.Text = "btndelline"
        '
        'btnproductlist
        '
        Me.btnproductlist.Location = New System.Drawing.Point(404, 202)
        Me.btnproductlist.Size = New System.Drawing.Size(96, 28)
        Me.btnproductlist.Name = "btnproductlist"
        Me.btnproductlist.Text = "btnproductlist"
        '
        'shifttopos
        '
        Me.shifttopos.Location = New System.Drawing.Point(504, 202)
        Me.shifttopos.Size = New System.Drawing.Size(96, 28)
        Me.shifttopos.Name = "shifttopos"
        Me.shifttopos.Text = "shifttopos"
        '
        'ReportBttn
        '
        Me.ReportBttn.Location = New System.Drawing.Point(604, 202)
        Me.ReportBttn.Size = New System.Drawing.Size(96, 28)
        Me.ReportBttn.Name = "ReportBttn"
        Me.ReportBttn.Text = "Report"
        '
        'stockrptbtn
        '
        Me.stockrptbtn.Location = New System.Drawing.Point(704, 202)
        Me.stockrptbtn.Size = New System.Drawing.Size(96, 28)
        Me.stockrptbtn.Name = "stockrptbtn"
        Me.stockrptbtn.Text = "stockrptbtn"
        '
        'StockEnq
        '
        Me.StockEnq.Location = New System.Drawing.Point(804, 202)
        Me.StockEnq.Size = New System.Drawing.Size(96, 28)
        Me.StockEnq.Name = "StockEnq"
        Me.StockEnq.Text = "Stock Enq"
        '
        'RepritBttn
        '
        Me.RepritBttn.Location = New System.Drawing.Point(904, 202)
        Me.RepritBttn.Size = New System.Drawing.Size(96, 28)
        Me.RepritBttn.Name = "RepritBttn"
        Me.RepritBttn.Text = "Reprit"
        '
        'CreateItemBtn
        '
        Me.CreateItemBtn.Location = New System.Drawing.Point(1004, 202)
        Me.CreateItemBtn.Size = New System.Drawing.Size(96, 28)
        Me.CreateItemBtn.Name = "CreateItemBtn"
        Me.CreateItemBtn.Text = "Create Item"
        '
        'PartyAddressTxt
        '
        Me.PartyAddressTxt.Location = New System.Drawing.Point(1104, 202)
        Me.PartyAddressTxt.Size = New System.Drawing.Size(110, 22)
        Me.PartyAddressTxt.Name = "PartyAddressTxt"
        '
        'Label82
        '
        Me.Label82.Location = New System.Drawing.Point(1218, 202)
        Me.Label82.Size = New System.Drawing.Size(90, 20)
        Me.Label82.Name = "Label82"
        Me.Label82.Text = "Label82"
        Me.Label82.AutoSize = True
        '
        'btncustomer
        '
        Me.btncustomer.Location = New System.Drawing.Point(4, 234)
        Me.btncustomer.Size = New System.Drawing.Size(96, 28)
        Me.btncustomer.Name = "btncustomer"
        Me.btncustomer.Text = "btncustomer"
        '
        'WalkinPOSBtn
        '
        Me.WalkinPOSBtn.Location = New System.Drawing.Point(104, 234)
        Me.WalkinPOSBtn.Size = New System.Drawing.Size(96, 28)
        Me.WalkinPOSBtn.Name = "WalkinPOSBtn"
        Me.WalkinPOSBtn.Text = "Walkin POS"
        '
        'Label85
        '
        Me.Label85.Location = New System.Drawing.Point(204, 234)
        Me.Label85.Size = New System.Drawing.Size(90, 20)
        Me.Label85.Name = "Label85"
        Me.Label85.Text = "Label85"
        Me.Label85.AutoSize = True
        '
        'Label84
        '
        Me.Label84.Location = New System.Drawing.Point(298, 234)
        Me.Label84.Size = New System.Drawing.Size(90, 20)
        Me.Label84.Name = "Label84"
        Me.Label84.Text = "Label84"
        Me.Label84.AutoSize = True
        '
        'OpenDrawer
        '
        Me.OpenDrawer.Location = New System.Drawing.Point(392, 234)
        Me.OpenDrawer.Size = New System.Drawing.Size(96, 28)
        Me.OpenDrawer.Name = "OpenDrawer"
        Me.OpenDrawer.Text = "Open Drawer"
        '
        'DiscountBTN
        '
        Me.DiscountBTN.Location = New System.Drawing.Point(492, 234)
        Me.DiscountBTN.Size = New System.Drawing.Size(96, 28)
        Me.DiscountBTN.Name = "DiscountBTN"
        Me.DiscountBTN.Text = "Discount"
        '
        'FillByItemContinuationToolStrip
        '
        Me.FillByItemContinuationToolStrip.Location = New System.Drawing.Point(20, 60)
        Me.FillByItemContinuationToolStrip.Size = New System.Drawing.Size(100, 22)
        Me.FillByItemContinuationToolStrip.Name = "FillByItemContinuationToolStrip"
        Me.FillByItemContinuationToolStrip.Text = "Fill By Item Continuation Tool Strip"
        Me.FillByItemContinuationToolStrip.Visible = False
        '
        'FillByItcodeContinueToolStrip
        '
        Me.FillByItcodeContinueToolStrip.Location = New System.Drawing.Point(20, 60)
        Me.FillByItcodeContinueToolStrip.Size = New System.Drawing.Size(100, 22)
        Me.FillByItcodeContinueToolStrip.Name = "FillByItcodeContinueToolStrip"
        Me.FillByItcodeContinueToolStrip.Text = "Fill By Itcode Continue Tool Strip"
        Me.FillByItcodeContinueToolStrip.Visible = False
        '
        'FillByBarcodeContinueToolStrip
        '
        Me.FillByBarcodeContinueToolStrip.Location = New System.Drawing.Point(20, 60)
        Me.FillByBarcodeContinueToolStrip.Size = New System.Drawing.Size(100, 22)
        Me.FillByBarcodeContinueToolStrip.Name = "FillByBarcodeContinueToolStrip"
        Me.FillByBarcodeContinueToolStrip.Text = "Fill By Barcode Continue Tool Strip"
        Me.FillByBarcodeContinueToolStrip.Visible = False
        '
        'NetAmtMinExtraAc
        '
        Me.NetAmtMinExtraAc.Location = New System.Drawing.Point(506, 4)
        Me.NetAmtMinExtraAc.Size = New System.Drawing.Size(90, 20)
        Me.NetAmtMinExtraAc.Name = "NetAmtMinExtraAc"
        Me.NetAmtMinExtraAc.Text = "0"
        '
        'Label90
        '
        Me.Label90.Location = New System.Drawing.Point(600, 4)
        Me.Label90.Size = New System.Drawing.Size(90, 20)
        Me.Label90.Name = "Label90"
        Me.Label90.Text = "Label90"
        Me.Label90.AutoSize = True
        '
        'daysummrybtn
        '
        Me.daysummrybtn.Location = New System.Drawing.Point(592, 234)
        Me.daysummrybtn.Size = New System.Drawing.Size(96, 28)
        Me.daysummrybtn.Name = "daysummrybtn"
        Me.daysummrybtn.Text = "daysummrybtn"
        '
        'Label91
        '
        Me.Label91.Location = New System.Drawing.Point(692, 234)
        Me.Label91.Size = New System.Drawing.Size(90, 20)
        Me.Label91.Name = "Label91"
        Me.Label91.Text = "Label91"
        Me.Label91.AutoSize = True
        '
        'ShiftTXT
        '
        Me.ShiftTXT.Location = New System.Drawing.Point(786, 234)
        Me.ShiftTXT.Size = New System.Drawing.Size(110, 22)
        Me.ShiftTXT.Name = "ShiftTXT"
        '
        'OrdersBtn
        '
        Me.OrdersBtn.Location = New System.Drawing.Point(900, 234)
        Me.OrdersBtn.Size = New System.Drawing.Size(96, 28)
        Me.OrdersBtn.Name = "OrdersBtn"
        Me.OrdersBtn.Text = "Orders"
        '
        'Label92
        '
        Me.Label92.Location = New System.Drawing.Point(1000, 234)
        Me.Label92.Size = New System.Drawing.Size(90, 20)
        Me.Label92.Name = "Label92"
        Me.Label92.Text = "Label92"
        Me.Label92.AutoSize = True
        '
        'txtTimeStamp
        '
        Me.txtTimeStamp.Location = New System.Drawing.Point(220, 560)
        Me.txtTimeStamp.Size = New System.Drawing.Size(110, 22)
        Me.txtTimeStamp.Name = "txtTimeStamp"
        '
        'dtpNow
        '
        Me.dtpNow.Location = New System.Drawing.Point(10, 530)
        Me.dtpNow.Size = New System.Drawing.Size(120, 22)
        Me.dtpNow.Name = "dtpNow"
        Me.dtpNow.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpNow.CustomFormat = "dd/MM/yyyy"
        '
        'CategoryHeadDataGridView
        '
        Me.CategoryHeadDataGridView.Location = New System.Drawing.Point(640, 200)
        Me.CategoryHeadDataGridView.Size = New System.Drawing.Size(200, 120)
        Me.CategoryHeadDataGridView.Name = "CategoryHeadDataGridView"
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        '
        'colorbtn2
        '
        Me.colorbtn2.Location = New System.Drawing.Point(1094, 234)
        Me.colorbtn2.Size = New System.Drawing.Size(96, 28)
        Me.colorbtn2.Name = "colorbtn2"
        Me.colorbtn2.Text = "colorbtn2"
        '
        'ColorBtn
        '
        Me.ColorBtn.Location = New System.Drawing.Point(1194, 234)
        Me.ColorBtn.Size = New System.Drawing.Size(96, 28)
        Me.ColorBtn.Name = "ColorBtn"
        Me.ColorBtn.Text = "Color"
        '
        'TotalQtyLBL
        '
        Me.TotalQtyLBL.Location = New System.Drawing.Point(694, 4)
        Me.TotalQtyLBL.Size = New System.Drawing.Size(90, 20)
        Me.TotalQtyLBL.Name = "TotalQtyLBL"
        Me.TotalQtyLBL.Text = "0"
        '
        'Panel47
        '
        Me.Panel47.Location = New System.Drawing.Point(20, 60)
        Me.Panel47.Size = New System.Drawing.Size(200, 100)
        Me.Panel47.Name = "Panel47"
        '
        'Label93
        '
        Me.Label93.Location = New System.Drawing.Point(4, 266)
        Me.Label93.Size = New System.Drawing.Size(90, 20)
        Me.Label93.Name = "Label93"
        Me.Label93.Text = "Label93"
        Me.Label93.AutoSize = True
        '
        'Referance2txt
        '
        Me.Referance2txt.Location = New System.Drawing.Point(98, 266)
        Me.Referance2txt.Size = New System.Drawing.Size(110, 22)
        Me.Referance2txt.Name = "Referance2txt"
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.Label94)
        Me.GroupBox29.Controls.Add(Me.Label95)
        Me.GroupBox29.Controls.Add(Me.Label96)
        Me.GroupBox29.Controls.Add(Me.Label97)
        Me.GroupBox29.Controls.Add(Me.Label98)
        Me.GroupBox29.Controls.Add(Me.Label99)
        Me.GroupBox29.Controls.Add(Me.Label100)
        Me.GroupBox29.Controls.Add(Me.Label101)
        Me.GroupBox29.Controls.Add(Me.Label102)
        Me.GroupBox29.Controls.Add(Me.Label103)
        Me.GroupBox29.Controls.Add(Me.TotQtyTxt)
        Me.GroupBox29.Controls.Add(Me.TotProfitTxt)
        Me.GroupBox29.Controls.Add(Me.TotCostTxt)
        Me.GroupBox29.Controls.Add(Me.ConvPriceTotTxt)
        Me.GroupBox29.Controls.Add(Me.ConvDiscTotalTxt)
        Me.GroupBox29.Controls.Add(Me.ConvNetTot)
        Me.GroupBox29.Controls.Add(Me.ConvTaxTottxt)
        Me.GroupBox29.Controls.Add(Me.ConvNetTotTxt)
        Me.GroupBox29.Controls.Add(Me.FreeQtyTotTxt)
        Me.GroupBox29.Controls.Add(Me.FreeAmtTxt)
        Me.GroupBox29.Controls.Add(Me.BillTotalCalc)
        Me.GroupBox29.Location = New System.Drawing.Point(20, 60)
        Me.GroupBox29.Size = New System.Drawing.Size(420, 220)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Text = "GroupBox29"
        Me.GroupBox29.Visible = False
        '
        'Label94
        '
        Me.Label94.Location = New System.Drawing.Point(4, 4)
        Me.Label94.Size = New System.Drawing.Size(90, 20)
        Me.Label94.Name = "Label94"
        Me.Label94.Text = "Label94"
        Me.Label94.AutoSize = True
        '
        'TotQtyTxt
        '
        Me.TotQtyTxt.Location = New System.Drawing.Point(98, 4)
        Me.TotQtyTxt.Size = New System.Drawing.Size(110, 22)
        Me.TotQtyTxt.Name = "TotQtyTxt"
        '
        'BillTotalCalc
        '
        Me.BillTotalCalc.Location = New System.Drawing.Point(212, 4)
        Me.BillTotalCalc.Size = New System.Drawing.Size(96, 28)
        Me.BillTotalCalc.Name = "BillTotalCalc"
        Me.BillTotalCalc.Text = "Bill Total Calc"
        '
        'Label95
        '
        Me.Label95.Location = New System.Drawing.Point(4, 36)
        Me.Label95.Size = New System.Drawing.Size(90, 20)
        Me.Label95.Name = "Label95"
        Me.Label95.Text = "Label95"
        Me.Label95.AutoSize = True
        '
        'TotProfitTxt
        '
        Me.TotProfitTxt.Location = New System.Drawing.Point(98, 36)
        Me.TotProfitTxt.Size = New System.Drawing.Size(110, 22)
        Me.TotProfitTxt.Name = "TotProfitTxt"
        '
        'Label96
        '
        Me.Label96.Location = New System.Drawing.Point(212, 36)
        Me.Label96.Size = New System.Drawing.Size(90, 20)
        Me.Label96.Name = "Label96"
        Me.Label96.Text = "Label96"
        Me.Label96.AutoSize = True
        '
        'TotCostTxt
        '
        Me.TotCostTxt.Location = New System.Drawing.Point(4, 62)
        Me.TotCostTxt.Size = New System.Drawing.Size(110, 22)
        Me.TotCostTxt.Name = "TotCostTxt"
        '
        'Label97
        '
        Me.Label97.Location = New System.Drawing.Point(118, 62)
        Me.Label97.Size = New System.Drawing.Size(90, 20)
        Me.Label97.Name = "Label97"
        Me.Label97.Text = "Label97"
        Me.Label97.AutoSize = True
        '
        'ConvPriceTotTxt
        '
        Me.ConvPriceTotTxt.Location = New System.Drawing.Point(212, 62)
        Me.ConvPriceTotTxt.Size = New System.Drawing.Size(110, 22)
        Me.ConvPriceTotTxt.Name = "ConvPriceTotTxt"
        '
        'Label98
        '
        Me.Label98.Location = New System.Drawing.Point(4, 88)
        Me.Label98.Size = New System.Drawing.Size(90, 20)
        Me.Label98.Name = "Label98"
        Me.Label98.Text = "Label98"
        Me.Label98.AutoSize = True
        '
        'ConvDiscTotalTxt
        '
        Me.ConvDiscTotalTxt.Location = New System.Drawing.Point(98, 88)
        Me.ConvDiscTotalTxt.Size = New System.Drawing.Size(110, 22)
        Me.ConvDiscTotalTxt.Name = "ConvDiscTotalTxt"
        '
        'Label99
        '
        Me.Label99.Location = New System.Drawing.Point(212, 88)
        Me.Label99.Size = New System.Drawing.Size(90, 20)
        Me.Label99.Name = "Label99"
        Me.Label99.Text = "Label99"
        Me.Label99.AutoSize = True
        '
        'ConvNetTot
        '
        Me.ConvNetTot.Location = New System.Drawing.Point(4, 114)
        Me.ConvNetTot.Size = New System.Drawing.Size(110, 22)
        Me.ConvNetTot.Name = "ConvNetTot"
        '
        'Label100
        '
        Me.Label100.Location = New System.Drawing.Point(118, 114)
        Me.Label100.Size = New System.Drawing.Size(90, 20)
        Me.Label100.Name = "Label100"
        Me.Label100.Text = "Label100"
        Me.Label100.AutoSize = True
        '
        'ConvTaxTottxt
        '
        Me.ConvTaxTottxt.Location = New System.Drawing.Point(212, 114)
        Me.ConvTaxTottxt.Size = New System.Drawing.Size(110, 22)
        Me.ConvTaxTottxt.Name = "ConvTaxTottxt"
        '
        'Label101
        '
        Me.Label101.Location = New System.Drawing.Point(4, 140)
        Me.Label101.Size = New System.Drawing.Size(90, 20)
        Me.Label101.Name = "Label101"
        Me.Label101.Text = "Label101"
        Me.Label101.AutoSize = True
        '
        'ConvNetTotTxt
        '
        Me.ConvNetTotTxt.Location = New System.Drawing.Point(98, 140)
        Me.ConvNetTotTxt.Size = New System.Drawing.Size(110, 22)
        Me.ConvNetTotTxt.Name = "ConvNetTotTxt"
        '
        'Label102
        '
        Me.Label102.Location = New System.Drawing.Point(212, 140)
        Me.Label102.Size = New System.Drawing.Size(90, 20)
        Me.Label102.Name = "Label102"
        Me.Label102.Text = "Label102"
        Me.Label102.AutoSize = True
        '
        'FreeQtyTotTxt
        '
        Me.FreeQtyTotTxt.Location = New System.Drawing.Point(4, 166)
        Me.FreeQtyTotTxt.Size = New System.Drawing.Size(110, 22)
        Me.FreeQtyTotTxt.Name = "FreeQtyTotTxt"
        '
        'Label103
        '
        Me.Label103.Location = New System.Drawing.Point(118, 166)
        Me.Label103.Size = New System.Drawing.Size(90, 20)
        Me.Label103.Name = "Label103"
        Me.Label103.Text = "Label103"
        Me.Label103.AutoSize = True
        '
        'FreeAmtTxt
        '
        Me.FreeAmtTxt.Location = New System.Drawing.Point(212, 166)
        Me.FreeAmtTxt.Size = New System.Drawing.Size(110, 22)
        Me.FreeAmtTxt.Name = "FreeAmtTxt"
        '
        'DesignModeChk
        '
        Me.DesignModeChk.Location = New System.Drawing.Point(20, 60)
        Me.DesignModeChk.Size = New System.Drawing.Size(96, 22)
        Me.DesignModeChk.Name = "DesignModeChk"
        Me.DesignModeChk.Text = "Design Mode Chk"
        Me.DesignModeChk.Visible = False
        '
        'Button41
        '
        Me.Button41.Location = New System.Drawing.Point(212, 266)
        Me.Button41.Size = New System.Drawing.Size(96, 28)
        Me.Button41.Name = "Button41"
        Me.Button41.Text = "Button41"
        '
        'LineCombo
        '
        Me.LineCombo.Location = New System.Drawing.Point(312, 266)
        Me.LineCombo.Size = New System.Drawing.Size(130, 24)
        Me.LineCombo.Name = "LineCombo"
        Me.LineCombo.Items.AddRange(New Object() {"One Line", "Two Lines", "Screen 1", "Screen 2"})
        '
        'RndSymbol
        '
        Me.RndSymbol.Location = New System.Drawing.Point(788, 4)
        Me.RndSymbol.Size = New System.Drawing.Size(90, 20)
        Me.RndSymbol.Name = "RndSymbol"
        Me.RndSymbol.Text = "+"
        Me.RndSymbol.AutoSize = True
        '
        'DiscountPerTX
        '
        Me.DiscountPerTX.Location = New System.Drawing.Point(882, 4)
        Me.DiscountPerTX.Size = New System.Drawing.Size(110, 22)
        Me.DiscountPerTX.Name = "DiscountPerTX"
        '
        'Label105
        '
        Me.Label105.Location = New System.Drawing.Point(446, 266)
        Me.Label105.Size = New System.Drawing.Size(90, 20)
        Me.Label105.Name = "Label105"
        Me.Label105.Text = "Label105"
        Me.Label105.AutoSize = True
        '
        'Label104
        '
        Me.Label104.Location = New System.Drawing.Point(540, 266)
        Me.Label104.Size = New System.Drawing.Size(90, 20)
        Me.Label104.Name = "Label104"
        Me.Label104.Text = "Label104"
        Me.Label104.AutoSize = True
        '
        'PrintTypeTxt
        '
        Me.PrintTypeTxt.Location = New System.Drawing.Point(640, 410)
        Me.PrintTypeTxt.Size = New System.Drawing.Size(110, 22)
        Me.PrintTypeTxt.Name = "PrintTypeTxt"
        '
        'RadioWithoutPrint
        '
        Me.RadioWithoutPrint.Location = New System.Drawing.Point(634, 266)
        Me.RadioWithoutPrint.Size = New System.Drawing.Size(110, 22)
        Me.RadioWithoutPrint.Name = "RadioWithoutPrint"
        Me.RadioWithoutPrint.Text = "Without Print"
        '
        'RadioDirectPrint
        '
        Me.RadioDirectPrint.Location = New System.Drawing.Point(748, 266)
        Me.RadioDirectPrint.Size = New System.Drawing.Size(110, 22)
        Me.RadioDirectPrint.Name = "RadioDirectPrint"
        Me.RadioDirectPrint.Text = "Direct Print"
        '
        'RadioShowPrew
        '
        Me.RadioShowPrew.Location = New System.Drawing.Point(862, 266)
        Me.RadioShowPrew.Size = New System.Drawing.Size(110, 22)
        Me.RadioShowPrew.Name = "RadioShowPrew"
        Me.RadioShowPrew.Text = "Preview"
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(976, 266)
        Me.Label39.Size = New System.Drawing.Size(90, 20)
        Me.Label39.Name = "Label39"
        Me.Label39.Text = "Label39"
        Me.Label39.AutoSize = True
        '
        'TransactionsBtn
        '
        Me.TransactionsBtn.Location = New System.Drawing.Point(1070, 266)
        Me.TransactionsBtn.Size = New System.Drawing.Size(96, 28)
        Me.TransactionsBtn.Name = "TransactionsBtn"
        Me.TransactionsBtn.Text = "Transactions"
        '
        'KOTChk
        '
        Me.KOTChk.Location = New System.Drawing.Point(20, 60)
        Me.KOTChk.Size = New System.Drawing.Size(96, 22)
        Me.KOTChk.Name = "KOTChk"
        Me.KOTChk.Text = "KOTChk"
        Me.KOTChk.Visible = False
        '
        'PartyMenu
        '
        Me.PartyMenu.Location = New System.Drawing.Point(1170, 266)
        Me.PartyMenu.Size = New System.Drawing.Size(96, 28)
        Me.PartyMenu.Name = "PartyMenu"
        Me.PartyMenu.Text = "Party Menu"
        '
        'FillByLedAccountSpecificToolStrip
        '
        Me.FillByLedAccountSpecificToolStrip.Location = New System.Drawing.Point(20, 60)
        Me.FillByLedAccountSpecificToolStrip.Size = New System.Drawing.Size(100, 22)
        Me.FillByLedAccountSpecificToolStrip.Name = "FillByLedAccountSpecificToolStrip"
        Me.FillByLedAccountSpecificToolStrip.Text = "Fill By Led Account Specific Tool Strip"
        Me.FillByLedAccountSpecificToolStrip.Visible = False
        '
        'CalxVL
        '
        Me.CalxVL.Location = New System.Drawing.Point(4, 298)
        Me.CalxVL.Size = New System.Drawing.Size(96, 28)
        Me.CalxVL.Name = "CalxVL"
        Me.CalxVL.Text = "Calx VL"
        '
        'convqtybatch
        '
        Me.convqtybatch.Location = New System.Drawing.Point(1060, 500)
        Me.convqtybatch.Size = New System.Drawing.Size(110, 22)
        Me.convqtybatch.Name = "convqtybatch"
        '
        'EmployeeBtn
        '
        Me.EmployeeBtn.Location = New System.Drawing.Point(104, 298)
        Me.EmployeeBtn.Size = New System.Drawing.Size(96, 28)
        Me.EmployeeBtn.Name = "EmployeeBtn"
        Me.EmployeeBtn.Text = "Employee"
        '
        'NewParty
        '
        Me.NewParty.Location = New System.Drawing.Point(204, 298)
        Me.NewParty.Size = New System.Drawing.Size(96, 28)
        Me.NewParty.Name = "NewParty"
        Me.NewParty.Text = "New Party"
        '
        'HoldMOPBtn
        '
        Me.HoldMOPBtn.Location = New System.Drawing.Point(104, 296)
        Me.HoldMOPBtn.Size = New System.Drawing.Size(96, 28)
        Me.HoldMOPBtn.Name = "HoldMOPBtn"
        Me.HoldMOPBtn.Text = "Hold"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.HoldBtn)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.UseVisualStyleBackColor = True
        Me.TabPage6.Text = "Hold"
        '
        'SearchVoucherBtn
        '
        Me.SearchVoucherBtn.Location = New System.Drawing.Point(304, 298)
        Me.SearchVoucherBtn.Size = New System.Drawing.Size(96, 28)
        Me.SearchVoucherBtn.Name = "SearchVoucherBtn"
        Me.SearchVoucherBtn.Text = "Search Voucher"
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(20, 60)
        Me.GroupBox4.Size = New System.Drawing.Size(220, 120)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Text = "GroupBox4"
        Me.GroupBox4.Visible = False
        '
        'DataGridView3
        '
        Me.DataGridView3.Location = New System.Drawing.Point(10, 260)
        Me.DataGridView3.Size = New System.Drawing.Size(200, 120)
        Me.DataGridView3.Name = "DataGridView3"
        '
        'BatchScanTemp
        '
        Me.BatchScanTemp.Location = New System.Drawing.Point(430, 200)
        Me.BatchScanTemp.Size = New System.Drawing.Size(110, 22)
        Me.BatchScanTemp.Name = "BatchScanTemp"
        '
        'Panel16
        '
        Me.Panel16.Location = New System.Drawing.Point(20, 60)
        Me.Panel16.Size = New System.Drawing.Size(200, 100)
        Me.Panel16.Name = "Panel16"
        '
        'NarrationTxt
        '
        Me.NarrationTxt.Location = New System.Drawing.Point(404, 298)
        Me.NarrationTxt.Size = New System.Drawing.Size(110, 22)
        Me.NarrationTxt.Name = "NarrationTxt"
        '
        'Panel23
        '
        Me.Panel23.Location = New System.Drawing.Point(20, 60)
        Me.Panel23.Size = New System.Drawing.Size(200, 100)
        Me.Panel23.Name = "Panel23"
        '
        'MainGrdPnl
        '
        Me.MainGrdPnl.Controls.Add(Me.TransactionsTBLDataGridView)
        Me.MainGrdPnl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainGrdPnl.Name = "MainGrdPnl"
        '
        'Panel6
        '
        Me.Panel6.Location = New System.Drawing.Point(20, 60)
        Me.Panel6.Size = New System.Drawing.Size(200, 100)
        Me.Panel6.Name = "Panel6"
        '
        'Panel5
        '
        Me.Panel5.Location = New System.Drawing.Point(20, 60)
        Me.Panel5.Size = New System.Drawing.Size(200, 100)
        Me.Panel5.Name = "Panel5"
        '
        'Panel4
        '
        Me.Panel4.Location = New System.Drawing.Point(20, 60)
        Me.Panel4.Size = New System.Drawing.Size(200, 100)
        Me.Panel4.Name = "Panel4"
        '
        'Panel12
        '
        Me.Panel12.Location = New System.Drawing.Point(20, 60)
        Me.Panel12.Size = New System.Drawing.Size(200, 100)
        Me.Panel12.Name = "Panel12"
        '
        'Panel13
        '
        Me.Panel13.Location = New System.Drawing.Point(20, 60)
        Me.Panel13.Size = New System.Drawing.Size(200, 100)
        Me.Panel13.Name = "Panel13"
        '
        'Panel17
        '
        Me.Panel17.Location = New System.Drawing.Point(20, 60)
        Me.Panel17.Size = New System.Drawing.Size(200, 100)
        Me.Panel17.Name = "Panel17"
        '
        'Panel18
        '
        Me.Panel18.Location = New System.Drawing.Point(20, 60)
        Me.Panel18.Size = New System.Drawing.Size(200, 100)
        Me.Panel18.Name = "Panel18"
        '
        'Panel21
        '
        Me.Panel21.Location = New System.Drawing.Point(20, 60)
        Me.Panel21.Size = New System.Drawing.Size(200, 100)
        Me.Panel21.Name = "Panel21"
        '
        'Panel20
        '
        Me.Panel20.Location = New System.Drawing.Point(20, 60)
        Me.Panel20.Size = New System.Drawing.Size(200, 100)
        Me.Panel20.Name = "Panel20"
        '
        'Panel19
        '
        Me.Panel19.Location = New System.Drawing.Point(20, 60)
        Me.Panel19.Size = New System.Drawing.Size(200, 100)
        Me.Panel19.Name = "Panel19"
        '
        'Panel22
        '
        Me.Panel22.Location = New System.Drawing.Point(20, 60)
        Me.Panel22.Size = New System.Drawing.Size(200, 100)
        Me.Panel22.Name = "Panel22"
        '
        'TouchPanel1
        '
        Me.TouchPanel1.Controls.Add(Me.FlowLayoutPanel2)
        Me.TouchPanel1.Location = New System.Drawing.Point(20, 60)
        Me.TouchPanel1.Size = New System.Drawing.Size(200, 100)
        Me.TouchPanel1.Name = "TouchPanel1"
        Me.TouchPanel1.Visible = False
        '
        'ScanBtnBr
        '
        Me.ScanBtnBr.Location = New System.Drawing.Point(518, 298)
        Me.ScanBtnBr.Size = New System.Drawing.Size(96, 28)
        Me.ScanBtnBr.Name = "ScanBtnBr"
        Me.ScanBtnBr.Text = "Scan Btn Br"
        '
        'TypeSearchBTN
        '
        Me.TypeSearchBTN.Location = New System.Drawing.Point(618, 298)
        Me.TypeSearchBTN.Size = New System.Drawing.Size(96, 28)
        Me.TypeSearchBTN.Name = "TypeSearchBTN"
        Me.TypeSearchBTN.Text = "Type Search"
        '
        'SearchPnl2
        '
        Me.SearchPnl2.Location = New System.Drawing.Point(20, 60)
        Me.SearchPnl2.Size = New System.Drawing.Size(200, 100)
        Me.SearchPnl2.Name = "SearchPnl2"
        Me.SearchPnl2.Visible = False
        '
        'Panel25
        '
        Me.Panel25.Location = New System.Drawing.Point(20, 60)
        Me.Panel25.Size = New System.Drawing.Size(200, 100)
        Me.Panel25.Name = "Panel25"
        '
        'Panel27
        '
        Me.Panel27.Location = New System.Drawing.Point(20, 60)
        Me.Panel27.Size = New System.Drawing.Size(200, 100)
        Me.Panel27.Name = "Panel27"
        '
        'Panel26
        '
        Me.Panel26.Location = New System.Drawing.Point(20, 60)
        Me.Panel26.Size = New System.Drawing.Size(200, 100)
        Me.Panel26.Name = "Panel26"
        '
        'Panel28
        '
        Me.Panel28.Location = New System.Drawing.Point(20, 60)
        Me.Panel28.Size = New System.Drawing.Size(200, 100)
        Me.Panel28.Name = "Panel28"
        '
        'QtyPleisBtn
        '
        Me.QtyPleisBtn.Location = New System.Drawing.Point(718, 298)
        Me.QtyPleisBtn.Size = New System.Drawing.Size(96, 28)
        Me.QtyPleisBtn.Name = "QtyPleisBtn"
        Me.QtyPleisBtn.Text = "Qty Pleis"
        '
        'NotesBtn
        '
        Me.NotesBtn.Location = New System.Drawing.Point(818, 298)
        Me.NotesBtn.Size = New System.Drawing.Size(96, 28)
        Me.NotesBtn.Name = "NotesBtn"
        Me.NotesBtn.Text = "Notes"
        '
        'EmployeePOSBtn
        '
        Me.EmployeePOSBtn.Location = New System.Drawing.Point(918, 298)
        Me.EmployeePOSBtn.Size = New System.Drawing.Size(96, 28)
        Me.EmployeePOSBtn.Name = "EmployeePOSBtn"
        Me.EmployeePOSBtn.Text = "Employee POS"
        '
        'MenuPnl
        '
        Me.MenuPnl.Location = New System.Drawing.Point(20, 60)
        Me.MenuPnl.Size = New System.Drawing.Size(200, 100)
        Me.MenuPnl.Name = "MenuPnl"
        Me.MenuPnl.Visible = False
        '
        'MenuMainBtn
        '
        Me.MenuMainBtn.Location = New System.Drawing.Point(1018, 298)
        Me.MenuMainBtn.Size = New System.Drawing.Size(96, 28)
        Me.MenuMainBtn.Name = "MenuMainBtn"
        Me.MenuMainBtn.Text = "Menu Main"
        '
        'EmployeePOSBtn2
        '
        Me.EmployeePOSBtn2.Location = New System.Drawing.Point(1118, 298)
        Me.EmployeePOSBtn2.Size = New System.Drawing.Size(96, 28)
        Me.EmployeePOSBtn2.Name = "EmployeePOSBtn2"
        Me.EmployeePOSBtn2.Text = "Employee POSBtn2"
        '
        'CustomerPOSBtn
        '
        Me.CustomerPOSBtn.Location = New System.Drawing.Point(1218, 298)
        Me.CustomerPOSBtn.Size = New System.Drawing.Size(96, 28)
        Me.CustomerPOSBtn.Name = "CustomerPOSBtn"
        Me.CustomerPOSBtn.Text = "Customer POS"
        '
        'CategoryPOSBtn
        '
        Me.CategoryPOSBtn.Location = New System.Drawing.Point(4, 330)
        Me.CategoryPOSBtn.Size = New System.Drawing.Size(96, 28)
        Me.CategoryPOSBtn.Name = "CategoryPOSBtn"
        Me.CategoryPOSBtn.Text = "Category POS"
        '
        'ProductPOSBtn
        '
        Me.ProductPOSBtn.Location = New System.Drawing.Point(104, 330)
        Me.ProductPOSBtn.Size = New System.Drawing.Size(96, 28)
        Me.ProductPOSBtn.Name = "ProductPOSBtn"
        Me.ProductPOSBtn.Text = "Product POS"
        '
        'PriceBtn
        '
        Me.PriceBtn.Location = New System.Drawing.Point(204, 330)
        Me.PriceBtn.Size = New System.Drawing.Size(96, 28)
        Me.PriceBtn.Name = "PriceBtn"
        Me.PriceBtn.Text = "Price"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(304, 330)
        Me.Label18.Size = New System.Drawing.Size(90, 20)
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "Label18"
        Me.Label18.AutoSize = True
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(398, 330)
        Me.Label3.Size = New System.Drawing.Size(90, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Label3"
        Me.Label3.AutoSize = True
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(492, 330)
        Me.Label2.Size = New System.Drawing.Size(90, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Label2"
        Me.Label2.AutoSize = True
        '
        'AppSettings
        '
        Me.AppSettings.Location = New System.Drawing.Point(586, 330)
        Me.AppSettings.Size = New System.Drawing.Size(96, 28)
        Me.AppSettings.Name = "AppSettings"
        Me.AppSettings.Text = "App Settings"
        '
        'UserAccBtm
        '
        Me.UserAccBtm.Location = New System.Drawing.Point(686, 330)
        Me.UserAccBtm.Size = New System.Drawing.Size(96, 28)
        Me.UserAccBtm.Name = "UserAccBtm"
        Me.UserAccBtm.Text = "User Acc Btm"
        '
        'Panel31
        '
        Me.Panel31.Location = New System.Drawing.Point(20, 60)
        Me.Panel31.Size = New System.Drawing.Size(200, 100)
        Me.Panel31.Name = "Panel31"
        '
        'Panel29
        '
        Me.Panel29.Location = New System.Drawing.Point(20, 60)
        Me.Panel29.Size = New System.Drawing.Size(200, 100)
        Me.Panel29.Name = "Panel29"
        '
        'MinimizeBtn
        '
        Me.MinimizeBtn.Location = New System.Drawing.Point(786, 330)
        Me.MinimizeBtn.Size = New System.Drawing.Size(96, 28)
        Me.MinimizeBtn.Name = "MinimizeBtn"
        Me.MinimizeBtn.Text = "Minimize"
        '
        'VatRptBtn
        '
        Me.VatRptBtn.Location = New System.Drawing.Point(886, 330)
        Me.VatRptBtn.Size = New System.Drawing.Size(96, 28)
        Me.VatRptBtn.Name = "VatRptBtn"
        Me.VatRptBtn.Text = "Vat Rpt"
        '
        'KBD_Btn
        '
        Me.KBD_Btn.Location = New System.Drawing.Point(986, 330)
        Me.KBD_Btn.Size = New System.Drawing.Size(96, 28)
        Me.KBD_Btn.Name = "KBD_Btn"
        Me.KBD_Btn.Text = "KBD_"
        '
        'GroupBox28
        '
        Me.GroupBox28.Location = New System.Drawing.Point(20, 60)
        Me.GroupBox28.Size = New System.Drawing.Size(220, 120)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Text = "GroupBox28"
        Me.GroupBox28.Visible = False
        '
        'kotimagebtn
        '
        Me.kotimagebtn.Location = New System.Drawing.Point(1086, 330)
        Me.kotimagebtn.Size = New System.Drawing.Size(96, 28)
        Me.kotimagebtn.Name = "kotimagebtn"
        Me.kotimagebtn.Text = "kotimagebtn"
        '
        'SalesimageBtn
        '
        Me.SalesimageBtn.Location = New System.Drawing.Point(1186, 330)
        Me.SalesimageBtn.Size = New System.Drawing.Size(96, 28)
        Me.SalesimageBtn.Name = "SalesimageBtn"
        Me.SalesimageBtn.Text = "Salesimage"
        '
        'POSOrderBTN
        '
        Me.POSOrderBTN.Location = New System.Drawing.Point(4, 362)
        Me.POSOrderBTN.Size = New System.Drawing.Size(96, 28)
        Me.POSOrderBTN.Name = "POSOrderBTN"
        Me.POSOrderBTN.Text = "POSOrder"
        '
        'POSEmployeeBtn
        '
        Me.POSEmployeeBtn.Location = New System.Drawing.Point(104, 362)
        Me.POSEmployeeBtn.Size = New System.Drawing.Size(96, 28)
        Me.POSEmployeeBtn.Name = "POSEmployeeBtn"
        Me.POSEmployeeBtn.Text = "POSEmployee"
        '
        'RestOrderBtn
        '
        Me.RestOrderBtn.Location = New System.Drawing.Point(204, 362)
        Me.RestOrderBtn.Size = New System.Drawing.Size(96, 28)
        Me.RestOrderBtn.Name = "RestOrderBtn"
        Me.RestOrderBtn.Text = "Rest Order"
        '
        'RestEmployeeBtn
        '
        Me.RestEmployeeBtn.Location = New System.Drawing.Point(304, 362)
        Me.RestEmployeeBtn.Size = New System.Drawing.Size(96, 28)
        Me.RestEmployeeBtn.Name = "RestEmployeeBtn"
        Me.RestEmployeeBtn.Text = "Rest Employee"
        '
        'AccountSummaryBtn
        '
        Me.AccountSummaryBtn.Location = New System.Drawing.Point(404, 362)
        Me.AccountSummaryBtn.Size = New System.Drawing.Size(96, 28)
        Me.AccountSummaryBtn.Name = "AccountSummaryBtn"
        Me.AccountSummaryBtn.Text = "Account Summary"
        '
        'SOABtn
        '
        Me.SOABtn.Location = New System.Drawing.Point(504, 362)
        Me.SOABtn.Size = New System.Drawing.Size(96, 28)
        Me.SOABtn.Name = "SOABtn"
        Me.SOABtn.Text = "SOA"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(604, 362)
        Me.Label20.Size = New System.Drawing.Size(90, 20)
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "Label20"
        Me.Label20.AutoSize = True
        '
        'ReceiptBtn
        '
        Me.ReceiptBtn.Location = New System.Drawing.Point(698, 362)
        Me.ReceiptBtn.Size = New System.Drawing.Size(96, 28)
        Me.ReceiptBtn.Name = "ReceiptBtn"
        Me.ReceiptBtn.Text = "Receipt"
        '
        'StockRequestBtn
        '
        Me.StockRequestBtn.Location = New System.Drawing.Point(798, 362)
        Me.StockRequestBtn.Size = New System.Drawing.Size(96, 28)
        Me.StockRequestBtn.Name = "StockRequestBtn"
        Me.StockRequestBtn.Text = "Stock Request"
        '
        'RefreshItmBtn
        '
        Me.RefreshItmBtn.Location = New System.Drawing.Point(898, 362)
        Me.RefreshItmBtn.Size = New System.Drawing.Size(96, 28)
        Me.RefreshItmBtn.Name = "RefreshItmBtn"
        Me.RefreshItmBtn.Text = "Refresh Itm"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(998, 362)
        Me.Label22.Size = New System.Drawing.Size(90, 20)
        Me.Label22.Name = "Label22"
        Me.Label22.Text = "Label22"
        Me.Label22.AutoSize = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.DocumentNoTXT)
        Me.GroupBox3.Controls.Add(Me.DATECPicker)
        Me.GroupBox3.Controls.Add(Me.CIFValueTXT)
        Me.GroupBox3.Controls.Add(Me.DutyCTXT)
        Me.GroupBox3.Controls.Add(Me.TaxableCTXT)
        Me.GroupBox3.Controls.Add(Me.VATCTXT)
        Me.GroupBox3.Controls.Add(Me.DefiniteTXT)
        Me.GroupBox3.Controls.Add(Me.OtherChargesTXT)
        Me.GroupBox3.Controls.Add(Me.ForignCurrencyTXT)
        Me.GroupBox3.Controls.Add(Me.ForignBillAmtTXT)
        Me.GroupBox3.Controls.Add(Me.CreditLedgerCCmb)
        Me.GroupBox3.Location = New System.Drawing.Point(20, 60)
        Me.GroupBox3.Size = New System.Drawing.Size(420, 130)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Text = "GroupBox3"
        Me.GroupBox3.Visible = False
        '
        'CreditLedgerCCmb
        '
        Me.CreditLedgerCCmb.Location = New System.Drawing.Point(4, 4)
        Me.CreditLedgerCCmb.Size = New System.Drawing.Size(110, 22)
        Me.CreditLedgerCCmb.Name = "CreditLedgerCCmb"
        '
        'ForignBillAmtTXT
        '
        Me.ForignBillAmtTXT.Location = New System.Drawing.Point(118, 4)
        Me.ForignBillAmtTXT.Size = New System.Drawing.Size(110, 22)
        Me.ForignBillAmtTXT.Name = "ForignBillAmtTXT"
        '
        'ForignCurrencyTXT
        '
        Me.ForignCurrencyTXT.Location = New System.Drawing.Point(232, 4)
        Me.ForignCurrencyTXT.Size = New System.Drawing.Size(110, 22)
        Me.ForignCurrencyTXT.Name = "ForignCurrencyTXT"
        '
        'OtherChargesTXT
        '
        Me.OtherChargesTXT.Location = New System.Drawing.Point(4, 30)
        Me.OtherChargesTXT.Size = New System.Drawing.Size(110, 22)
        Me.OtherChargesTXT.Name = "OtherChargesTXT"
        '
        'DefiniteTXT
        '
        Me.DefiniteTXT.Location = New System.Drawing.Point(118, 30)
        Me.DefiniteTXT.Size = New System.Drawing.Size(110, 22)
        Me.DefiniteTXT.Name = "DefiniteTXT"
        '
        'VATCTXT
        '
        Me.VATCTXT.Location = New System.Drawing.Point(232, 30)
        Me.VATCTXT.Size = New System.Drawing.Size(110, 22)
        Me.VATCTXT.Name = "VATCTXT"
        '
        'TaxableCTXT
        '
        Me.TaxableCTXT.Location = New System.Drawing.Point(4, 56)
        Me.TaxableCTXT.Size = New System.Drawing.Size(110, 22)
        Me.TaxableCTXT.Name = "TaxableCTXT"
        '
        'DutyCTXT
        '
        Me.DutyCTXT.Location = New System.Drawing.Point(118, 56)
        Me.DutyCTXT.Size = New System.Drawing.Size(110, 22)
        Me.DutyCTXT.Name = "DutyCTXT"
        '
        'CIFValueTXT
        '
        Me.CIFValueTXT.Location = New System.Drawing.Point(232, 56)
        Me.CIFValueTXT.Size = New System.Drawing.Size(110, 22)
        Me.CIFValueTXT.Name = "CIFValueTXT"
        '
        'DATECPicker
        '
        Me.DATECPicker.Location = New System.Drawing.Point(4, 82)
        Me.DATECPicker.Size = New System.Drawing.Size(120, 22)
        Me.DATECPicker.Name = "DATECPicker"
        Me.DATECPicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DATECPicker.CustomFormat = "dd/MM/yyyy"
        '
        'DocumentNoTXT
        '
        Me.DocumentNoTXT.Location = New System.Drawing.Point(128, 82)
        Me.DocumentNoTXT.Size = New System.Drawing.Size(110, 22)
        Me.DocumentNoTXT.Name = "DocumentNoTXT"
        '
        'BatchSelBtn
        '
        Me.BatchSelBtn.Location = New System.Drawing.Point(1092, 362)
        Me.BatchSelBtn.Size = New System.Drawing.Size(96, 28)
        Me.BatchSelBtn.Name = "BatchSelBtn"
        Me.BatchSelBtn.Text = "Batch Sel"
        '
        'QtyNegBtn
        '
        Me.QtyNegBtn.Location = New System.Drawing.Point(1192, 362)
        Me.QtyNegBtn.Size = New System.Drawing.Size(96, 28)
        Me.QtyNegBtn.Name = "QtyNegBtn"
        Me.QtyNegBtn.Text = "Qty Neg"
        '
        'WeightBtn
        '
        Me.WeightBtn.Location = New System.Drawing.Point(4, 394)
        Me.WeightBtn.Size = New System.Drawing.Size(96, 28)
        Me.WeightBtn.Name = "WeightBtn"
        Me.WeightBtn.Text = "Weight"
        '
        'NumberPadPanel
        '
        Me.NumberPadPanel.Location = New System.Drawing.Point(20, 60)
        Me.NumberPadPanel.Size = New System.Drawing.Size(200, 100)
        Me.NumberPadPanel.Name = "NumberPadPanel"
        Me.NumberPadPanel.Visible = False
        '
        'ZrptBtn
        '
        Me.ZrptBtn.Location = New System.Drawing.Point(104, 394)
        Me.ZrptBtn.Size = New System.Drawing.Size(96, 28)
        Me.ZrptBtn.Name = "ZrptBtn"
        Me.ZrptBtn.Text = "Zrpt"
        '
        'HoldTempTxt
        '
        Me.HoldTempTxt.Location = New System.Drawing.Point(640, 260)
        Me.HoldTempTxt.Size = New System.Drawing.Size(110, 22)
        Me.HoldTempTxt.Name = "HoldTempTxt"
        '
        'FillByConvBarcodeToolStrip
        '
        Me.FillByConvBarcodeToolStrip.Location = New System.Drawing.Point(20, 60)
        Me.FillByConvBarcodeToolStrip.Size = New System.Drawing.Size(100, 22)
        Me.FillByConvBarcodeToolStrip.Name = "FillByConvBarcodeToolStrip"
        Me.FillByConvBarcodeToolStrip.Text = "Fill By Conv Barcode Tool Strip"
        Me.FillByConvBarcodeToolStrip.Visible = False
        '
        'FillByConvItemCodeToolStrip
        '
        Me.FillByConvItemCodeToolStrip.Location = New System.Drawing.Point(20, 60)
        Me.FillByConvItemCodeToolStrip.Size = New System.Drawing.Size(100, 22)
        Me.FillByConvItemCodeToolStrip.Name = "FillByConvItemCodeToolStrip"
        Me.FillByConvItemCodeToolStrip.Text = "Fill By Conv Item Code Tool Strip"
        Me.FillByConvItemCodeToolStrip.Visible = False
        '
        'FillByItemContinuationToolStrip1
        '
        Me.FillByItemContinuationToolStrip1.Location = New System.Drawing.Point(20, 60)
        Me.FillByItemContinuationToolStrip1.Size = New System.Drawing.Size(100, 22)
        Me.FillByItemContinuationToolStrip1.Name = "FillByItemContinuationToolStrip1"
        Me.FillByItemContinuationToolStrip1.Text = "Fill By Item Continuation Tool Strip1"
        Me.FillByItemContinuationToolStrip1.Visible = False
        '
        'RadioQuickPrint
        '
        Me.RadioQuickPrint.Location = New System.Drawing.Point(204, 394)
        Me.RadioQuickPrint.Size = New System.Drawing.Size(110, 22)
        Me.RadioQuickPrint.Name = "RadioQuickPrint"
        Me.RadioQuickPrint.Text = "Quick Print"
        '
        'KOT2Btn
        '
        Me.KOT2Btn.Location = New System.Drawing.Point(318, 394)
        Me.KOT2Btn.Size = New System.Drawing.Size(96, 28)
        Me.KOT2Btn.Name = "KOT2Btn"
        Me.KOT2Btn.Text = "KOT2"
        '
        'Panel35
        '
        Me.Panel35.Location = New System.Drawing.Point(20, 60)
        Me.Panel35.Size = New System.Drawing.Size(200, 100)
        Me.Panel35.Name = "Panel35"
        '
        'Panel14
        '
        Me.Panel14.Location = New System.Drawing.Point(20, 60)
        Me.Panel14.Size = New System.Drawing.Size(200, 100)
        Me.Panel14.Name = "Panel14"
        '
        'Panel32
        '
        Me.Panel32.Location = New System.Drawing.Point(20, 60)
        Me.Panel32.Size = New System.Drawing.Size(200, 100)
        Me.Panel32.Name = "Panel32"
        '
        'orderrefertxt
        '
        Me.orderrefertxt.Location = New System.Drawing.Point(418, 394)
        Me.orderrefertxt.Size = New System.Drawing.Size(110, 22)
        Me.orderrefertxt.Name = "orderrefertxt"
        '
        'OrderIDTxt
        '
        Me.OrderIDTxt.Location = New System.Drawing.Point(532, 394)
        Me.OrderIDTxt.Size = New System.Drawing.Size(110, 22)
        Me.OrderIDTxt.Name = "OrderIDTxt"
        '
        'ordertypttxt
        '
        Me.ordertypttxt.Location = New System.Drawing.Point(646, 394)
        Me.ordertypttxt.Size = New System.Drawing.Size(110, 22)
        Me.ordertypttxt.Name = "ordertypttxt"
        '
        'EmployeeTxt
        '
        Me.EmployeeTxt.Location = New System.Drawing.Point(760, 394)
        Me.EmployeeTxt.Size = New System.Drawing.Size(110, 22)
        Me.EmployeeTxt.Name = "EmployeeTxt"
        Me.EmployeeTxt.Text = "Employee"
        '
        'PartyMain
        '
        Me.PartyMain.Location = New System.Drawing.Point(874, 394)
        Me.PartyMain.Size = New System.Drawing.Size(110, 22)
        Me.PartyMain.Name = "PartyMain"
        Me.PartyMain.Text = ""
        '
        'UserLbL
        '
        Me.UserLbL.Location = New System.Drawing.Point(988, 394)
        Me.UserLbL.Size = New System.Drawing.Size(90, 20)
        Me.UserLbL.Name = "UserLbL"
        Me.UserLbL.Text = "User"
        Me.UserLbL.AutoSize = True
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.ExtraAcAmt)
        Me.Panel9.Controls.Add(Me.DiscountAmtCon)
        Me.Panel9.Controls.Add(Me.RoundMinBtn)
        Me.Panel9.Controls.Add(Me.RoundPlsBtn)
        Me.Panel9.Controls.Add(Me.DiscPers)
        Me.Panel9.Controls.Add(Me.NetAmtMinExtraAc)
        Me.Panel9.Controls.Add(Me.Label90)
        Me.Panel9.Controls.Add(Me.TotalQtyLBL)
        Me.Panel9.Controls.Add(Me.RndSymbol)
        Me.Panel9.Controls.Add(Me.DiscountPerTX)
        Me.Panel9.Controls.Add(Me.RoundTxtBox)
        Me.Panel9.Controls.Add(Me.Label9)
        Me.Panel9.Controls.Add(Me.Label34)
        Me.Panel9.Controls.Add(Me.NonTaxableTxt)
        Me.Panel9.Controls.Add(Me.UnHoldBtn)
        Me.Panel9.Controls.Add(Me.PurBillDiscountTextBox)
        Me.Panel9.Controls.Add(Me.Label88)
        Me.Panel9.Controls.Add(Me.BillAmountNet)
        Me.Panel9.Controls.Add(Me.Label50)
        Me.Panel9.Controls.Add(Me.Label35)
        Me.Panel9.Controls.Add(Me.Label89)
        Me.Panel9.Controls.Add(Me.TotalTaxTxt)
        Me.Panel9.Controls.Add(Me.TaxableTotalTXT)
        Me.Panel9.Controls.Add(Me.Label36)
        Me.Panel9.Controls.Add(Me.TotalBillAmt)
        Me.Panel9.Controls.Add(Me.SaveButn)
        Me.Panel9.AutoScroll = True
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel9.Size = New System.Drawing.Size(1360, 96)
        Me.Panel9.Name = "Panel9"
        '
        'RoundTxtBox
        '
        Me.RoundTxtBox.Location = New System.Drawing.Point(996, 4)
        Me.RoundTxtBox.Size = New System.Drawing.Size(90, 20)
        Me.RoundTxtBox.Name = "RoundTxtBox"
        Me.RoundTxtBox.Text = "0"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(1090, 4)
        Me.Label9.Size = New System.Drawing.Size(90, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Label9"
        Me.Label9.AutoSize = True
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(1184, 4)
        Me.Label34.Size = New System.Drawing.Size(90, 20)
        Me.Label34.Name = "Label34"
        Me.Label34.Text = "Label34"
        Me.Label34.AutoSize = True
        '
        'NonTaxableTxt
        '
        Me.NonTaxableTxt.Location = New System.Drawing.Point(4, 36)
        Me.NonTaxableTxt.Size = New System.Drawing.Size(90, 20)
        Me.NonTaxableTxt.Name = "NonTaxableTxt"
        Me.NonTaxableTxt.Text = "0"
        '
        'UnHoldBtn
        '
        Me.UnHoldBtn.Location = New System.Drawing.Point(98, 36)
        Me.UnHoldBtn.Size = New System.Drawing.Size(96, 28)
        Me.UnHoldBtn.Name = "UnHoldBtn"
        Me.UnHoldBtn.Text = "Un Hold"
        '
        'PurBillDiscountTextBox
        '
        Me.PurBillDiscountTextBox.Location = New System.Drawing.Point(198, 36)
        Me.PurBillDiscountTextBox.Size = New System.Drawing.Size(90, 20)
        Me.PurBillDiscountTextBox.Name = "PurBillDiscountTextBox"
        Me.PurBillDiscountTextBox.Text = "0"
        '
        'Label88
        '
        Me.Label88.Location = New System.Drawing.Point(292, 36)
        Me.Label88.Size = New System.Drawing.Size(90, 20)
        Me.Label88.Name = "Label88"
        Me.Label88.Text = "Label88"
        Me.Label88.AutoSize = True
        '
        'BillAmountNet
        '
        Me.BillAmountNet.Location = New System.Drawing.Point(386, 36)
        Me.BillAmountNet.Size = New System.Drawing.Size(90, 20)
        Me.BillAmountNet.Name = "BillAmountNet"
        Me.BillAmountNet.Text = "0"
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(480, 36)
        Me.Label50.Size = New System.Drawing.Size(90, 20)
        Me.Label50.Name = "Label50"
        Me.Label50.Text = "Label50"
        Me.Label50.AutoSize = True
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(574, 36)
        Me.Label35.Size = New System.Drawing.Size(90, 20)
        Me.Label35.Name = "Label35"
        Me.Label35.Text = "Label35"
        Me.Label35.AutoSize = True
        '
        'Label89
        '
        Me.Label89.Location = New System.Drawing.Point(668, 36)
        Me.Label89.Size = New System.Drawing.Size(90, 20)
        Me.Label89.Name = "Label89"
        Me.Label89.Text = "Label89"
        Me.Label89.AutoSize = True
        '
        'TotalTaxTxt
        '
        Me.TotalTaxTxt.Location = New System.Drawing.Point(762, 36)
        Me.TotalTaxTxt.Size = New System.Drawing.Size(90, 20)
        Me.TotalTaxTxt.Name = "TotalTaxTxt"
        Me.TotalTaxTxt.Text = "0"
        '
        'TaxableTotalTXT
        '
        Me.TaxableTotalTXT.Location = New System.Drawing.Point(856, 36)
        Me.TaxableTotalTXT.Size = New System.Drawing.Size(90, 20)
        Me.TaxableTotalTXT.Name = "TaxableTotalTXT"
        Me.TaxableTotalTXT.Text = "0"
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(950, 36)
        Me.Label36.Size = New System.Drawing.Size(90, 20)
        Me.Label36.Name = "Label36"
        Me.Label36.Text = "Label36"
        Me.Label36.AutoSize = True
        '
        'TotalBillAmt
        '
        Me.TotalBillAmt.Location = New System.Drawing.Point(1044, 36)
        Me.TotalBillAmt.Size = New System.Drawing.Size(90, 20)
        Me.TotalBillAmt.Name = "TotalBillAmt"
        Me.TotalBillAmt.Text = "0"
        '
        'SaveButn
        '
        Me.SaveButn.Location = New System.Drawing.Point(1138, 36)
        Me.SaveButn.Size = New System.Drawing.Size(96, 28)
        Me.SaveButn.Name = "SaveButn"
        Me.SaveButn.Text = "Save (F6)"
        '
        'Panel7
        '
        Me.Panel7.Location = New System.Drawing.Point(20, 60)
        Me.Panel7.Size = New System.Drawing.Size(200, 100)
        Me.Panel7.Name = "Panel7"
        '
        'Panel34
        '
        Me.Panel34.Location = New System.Drawing.Point(20, 60)
        Me.Panel34.Size = New System.Drawing.Size(200, 100)
        Me.Panel34.Name = "Panel34"
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(20, 60)
        Me.Label44.Size = New System.Drawing.Size(90, 20)
        Me.Label44.Name = "Label44"
        Me.Label44.Text = "Label44"
        Me.Label44.AutoSize = True
        Me.Label44.Visible = False
        '
        'DatePicMain
        '
        Me.DatePicMain.Location = New System.Drawing.Point(1082, 394)
        Me.DatePicMain.Size = New System.Drawing.Size(120, 22)
        Me.DatePicMain.Name = "DatePicMain"
        Me.DatePicMain.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DatePicMain.CustomFormat = "dd/MM/yyyy"
        '
        'DestBranchCmb
        '
        Me.DestBranchCmb.Location = New System.Drawing.Point(20, 60)
        Me.DestBranchCmb.Size = New System.Drawing.Size(130, 24)
        Me.DestBranchCmb.Name = "DestBranchCmb"
        Me.DestBranchCmb.DataSource = Me.BranchHeadTblBindingSource
        Me.DestBranchCmb.DisplayMember = "BranchName"
        Me.DestBranchCmb.Visible = False
        '
        'LogoutBtn
        '
        Me.LogoutBtn.Location = New System.Drawing.Point(1206, 394)
        Me.LogoutBtn.Size = New System.Drawing.Size(96, 28)
        Me.LogoutBtn.Name = "LogoutBtn"
        Me.LogoutBtn.Text = "Logout"
        '
        'OrderChk
        '
        Me.OrderChk.Location = New System.Drawing.Point(20, 60)
        Me.OrderChk.Size = New System.Drawing.Size(96, 22)
        Me.OrderChk.Name = "OrderChk"
        Me.OrderChk.Text = "Order Chk"
        Me.OrderChk.Visible = False
        '
        'TempKOTNameLBL
        '
        Me.TempKOTNameLBL.Location = New System.Drawing.Point(220, 470)
        Me.TempKOTNameLBL.Size = New System.Drawing.Size(90, 20)
        Me.TempKOTNameLBL.Name = "TempKOTNameLBL"
        Me.TempKOTNameLBL.Text = "Temp KOTName"
        Me.TempKOTNameLBL.AutoSize = True
        '
        'TransactionsTBLDataGridView (dock)
        '
        Me.TransactionsTBLDataGridView.ContextMenuStrip = Me.ContextMenuStrip2
        Me.TransactionsTBLDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TransactionsTBLDataGridView.Name = "TransactionsTBLDataGridView"
        '
        'MainTransaction2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1360, 740)
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.GrpMOP)
        Me.Controls.Add(Me.ItemHeadTblDataGridView)
        Me.Controls.Add(Me.UnitConvertionHeadDataGridView)
        Me.Controls.Add(Me.GroupBox26)
        Me.Controls.Add(Me.ExtraAccPnl)
        Me.Controls.Add(Me.MenuPnl)
        Me.Controls.Add(Me.NumberPadPanel)
        Me.Controls.Add(Me.TouchPanel1)
        Me.Controls.Add(Me.SearchPnl2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Alter)
        Me.Controls.Add(Me.VoucherSettingTBLBindingNavigator)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.DestLocationCombo)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.EnableSaveCheck)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.SMS)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.CurrAmountTextBox)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.RateBYYY)
        Me.Controls.Add(Me.CurrCMB)
        Me.Controls.Add(Me.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip)
        Me.Controls.Add(Me.CreateCurrency)
        Me.Controls.Add(Me.FillByItemCodeToolStrip)
        Me.Controls.Add(Me.FillByItemBarcodeToolStrip)
        Me.Controls.Add(Me.GroupBox15)
        Me.Controls.Add(Me.LinkLabel4)
        Me.Controls.Add(Me.GroupBox16)
        Me.Controls.Add(Me.GroupBox17)
        Me.Controls.Add(Me.GSTTType)
        Me.Controls.Add(Me.GSTBusType)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.CGSTTotal)
        Me.Controls.Add(Me.SGSTTotal)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.IGSTTotal)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.CessTotal)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.GroupBox18)
        Me.Controls.Add(Me.GroupBox19)
        Me.Controls.Add(Me.GroupBox20)
        Me.Controls.Add(Me.GroupBox21)
        Me.Controls.Add(Me.OtherCurrencyNetAmt)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.Panel24)
        Me.Controls.Add(Me.Panel30)
        Me.Controls.Add(Me.GroupBox22)
        Me.Controls.Add(Me.GroupBox23)
        Me.Controls.Add(Me.GroupBox24)
        Me.Controls.Add(Me.GroupBox25)
        Me.Controls.Add(Me.Panel46)
        Me.Controls.Add(Me.convinfolbl)
        Me.Controls.Add(Me.GroupBox27)
        Me.Controls.Add(Me.FillByItemContinuationToolStrip)
        Me.Controls.Add(Me.FillByItcodeContinueToolStrip)
        Me.Controls.Add(Me.FillByBarcodeContinueToolStrip)
        Me.Controls.Add(Me.Panel47)
        Me.Controls.Add(Me.GroupBox29)
        Me.Controls.Add(Me.DesignModeChk)
        Me.Controls.Add(Me.KOTChk)
        Me.Controls.Add(Me.FillByLedAccountSpecificToolStrip)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.Panel23)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Panel17)
        Me.Controls.Add(Me.Panel18)
        Me.Controls.Add(Me.Panel21)
        Me.Controls.Add(Me.Panel20)
        Me.Controls.Add(Me.Panel19)
        Me.Controls.Add(Me.Panel22)
        Me.Controls.Add(Me.Panel25)
        Me.Controls.Add(Me.Panel27)
        Me.Controls.Add(Me.Panel26)
        Me.Controls.Add(Me.Panel28)
        Me.Controls.Add(Me.Panel31)
        Me.Controls.Add(Me.Panel29)
        Me.Controls.Add(Me.GroupBox28)
        Me.Controls.Add(Me.FillByConvBarcodeToolStrip)
        Me.Controls.Add(Me.FillByConvItemCodeToolStrip)
        Me.Controls.Add(Me.FillByItemContinuationToolStrip1)
        Me.Controls.Add(Me.Panel35)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.Panel32)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel34)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.DestBranchCmb)
        Me.Controls.Add(Me.OrderChk)
        Me.Controls.Add(Me.MainGrdPnl)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.AreaTxt)
        Me.Controls.Add(Me.BarcodePICPictureBox)
        Me.Controls.Add(Me.BatchScanTemp)
        Me.Controls.Add(Me.CategoryHeadDataGridView)
        Me.Controls.Add(Me.CellNoTxt)
        Me.Controls.Add(Me.ConvBarcodeTextBox)
        Me.Controls.Add(Me.ConvItemCodeTextBox)
        Me.Controls.Add(Me.ConvtedUnitTextBox)
        Me.Controls.Add(Me.CurrDecimalPlaceTextBox)
        Me.Controls.Add(Me.CurrInwMajorTextBox)
        Me.Controls.Add(Me.CurrInwMinorTextBox)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.DataGridView3)
        Me.Controls.Add(Me.DefaultStkLocationTextBox)
        Me.Controls.Add(Me.HeavyItemListTxt)
        Me.Controls.Add(Me.HoldTempTxt)
        Me.Controls.Add(Me.ImportSttus)
        Me.Controls.Add(Me.ImportedFetchTXT)
        Me.Controls.Add(Me.ItemCodeTextBox)
        Me.Controls.Add(Me.ItemCodeTextBox1)
        Me.Controls.Add(Me.ItemCostRateTextBox2)
        Me.Controls.Add(Me.ItemImagePictureBox1)
        Me.Controls.Add(Me.ItemMaxRateTextBox)
        Me.Controls.Add(Me.ItemMinMaxStatusTextBox)
        Me.Controls.Add(Me.ItemMinRateTextBox)
        Me.Controls.Add(Me.ItemModeTextBox)
        Me.Controls.Add(Me.ItemSaleRateTextBox)
        Me.Controls.Add(Me.ItemUnitConvTextBox)
        Me.Controls.Add(Me.ItemUnitTextBox)
        Me.Controls.Add(Me.ItemUnitTextBox1)
        Me.Controls.Add(Me.LastINVNoLabel1)
        Me.Controls.Add(Me.LastVcNoBLabel1)
        Me.Controls.Add(Me.LedStatementLockDateDateTimePicker)
        Me.Controls.Add(Me.LedStatementLockDateDateTimePicker1)
        Me.Controls.Add(Me.LedStatementLockStatusTextBox)
        Me.Controls.Add(Me.LedStatementLockStatusTextBox1)
        Me.Controls.Add(Me.LedgerMainTBLDataGridView)
        Me.Controls.Add(Me.LedgerVoucherTBLDataGridView)
        Me.Controls.Add(Me.MRPRatePercentageTextBox)
        Me.Controls.Add(Me.MinMaxPriceVouchersTextBox)
        Me.Controls.Add(Me.PartyMOB)
        Me.Controls.Add(Me.PartyStateCodeTXT)
        Me.Controls.Add(Me.PartyStateTXT)
        Me.Controls.Add(Me.PrefixTextBox)
        Me.Controls.Add(Me.PrintModeTextBox1)
        Me.Controls.Add(Me.PrintTypeTxt)
        Me.Controls.Add(Me.QrTxt)
        Me.Controls.Add(Me.SMSActionTextBox)
        Me.Controls.Add(Me.SMSSendingModeTextBox)
        Me.Controls.Add(Me.SMSTemplateIDTextBox)
        Me.Controls.Add(Me.SMSTextTextBox)
        Me.Controls.Add(Me.SalesRatePercentageTextBox)
        Me.Controls.Add(Me.ShortKeyTxt)
        Me.Controls.Add(Me.SuffixTextBox)
        Me.Controls.Add(Me.TaxSummaryTBLDataGridView)
        Me.Controls.Add(Me.TempKOTNameLBL)
        Me.Controls.Add(Me.TempRoundTxt)
        Me.Controls.Add(Me.TempVcno)
        Me.Controls.Add(Me.TransactionSingleTBLDataGridView)
        Me.Controls.Add(Me.UsrPrmissDataGridView)
        Me.Controls.Add(Me.VCNoHeadTextBox)
        Me.Controls.Add(Me.VoucherQRcodePictureBox)
        Me.Controls.Add(Me.VoucherSettingTBLDataGridView)
        Me.Controls.Add(Me.WholeSaleRatePercentageTextBox)
        Me.Controls.Add(Me.bvvcnm)
        Me.Controls.Add(Me.convqtybatch)
        Me.Controls.Add(Me.dtpNow)
        Me.Controls.Add(Me.projectNameChkTxt)
        Me.Controls.Add(Me.rawmaterialcosttxt)
        Me.Controls.Add(Me.roundAmttxt)
        Me.Controls.Add(Me.roundSymboltxt)
        Me.Controls.Add(Me.selecteditem)
        Me.Controls.Add(Me.tickvalue)
        Me.Controls.Add(Me.txtTimeStamp)
        Me.Controls.Add(Me.untickvalue)
        Me.Controls.Add(Me.updatePriceTXT)
        Me.KeyPreview = True
        Me.Name = "MainTransaction2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MainTransaction2"
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherSettingTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherSettingTBLBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherSettingTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionsTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockLocationHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockLocationHeadBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnitConvertionHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnitConvertionHeadDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionsTBLBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionSingleTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionSingleTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsrPrmissBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsrPrmissDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BVSettleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatchHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemGroupTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxCategoryHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrencyHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerVoucherTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerVoucherTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMainTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMainTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemHeadTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxSummaryTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxSummaryTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemHeadSettingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarcodeImageTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoryHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoryHeadDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionsTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.GrpMOP.ResumeLayout(False)
        Me.GrpMOP.PerformLayout()
        Me.BatchesTab.ResumeLayout(False)
        Me.BatchesTab.PerformLayout()
        Me.SettledVcTab.ResumeLayout(False)
        Me.SettledVcTab.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.MainGrdPnl.ResumeLayout(False)
        Me.MainGrdPnl.PerformLayout()
        Me.TouchPanel1.ResumeLayout(False)
        Me.TouchPanel1.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.VoucherSettingTBLBindingNavigator.ResumeLayout(False)
        Me.VoucherSettingTBLBindingNavigator.PerformLayout()
        Me.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip.ResumeLayout(False)
        Me.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip.PerformLayout()
        Me.FillByItemCodeToolStrip.ResumeLayout(False)
        Me.FillByItemCodeToolStrip.PerformLayout()
        Me.FillByItemBarcodeToolStrip.ResumeLayout(False)
        Me.FillByItemBarcodeToolStrip.PerformLayout()
        Me.FillByItemContinuationToolStrip.ResumeLayout(False)
        Me.FillByItemContinuationToolStrip.PerformLayout()
        Me.FillByItcodeContinueToolStrip.ResumeLayout(False)
        Me.FillByItcodeContinueToolStrip.PerformLayout()
        Me.FillByBarcodeContinueToolStrip.ResumeLayout(False)
        Me.FillByBarcodeContinueToolStrip.PerformLayout()
        Me.FillByLedAccountSpecificToolStrip.ResumeLayout(False)
        Me.FillByLedAccountSpecificToolStrip.PerformLayout()
        Me.FillByConvBarcodeToolStrip.ResumeLayout(False)
        Me.FillByConvBarcodeToolStrip.PerformLayout()
        Me.FillByConvItemCodeToolStrip.ResumeLayout(False)
        Me.FillByConvItemCodeToolStrip.PerformLayout()
        Me.FillByItemContinuationToolStrip1.ResumeLayout(False)
        Me.FillByItemContinuationToolStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ContextMenuStrip3.ResumeLayout(False)
        Me.ContextMenuStrip4.ResumeLayout(False)
        Me.PartyContextStrip.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents DataGridViewTextBoxColumn500 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn501 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn502 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn503 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn504 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn505 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn506 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn507 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn508 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn509 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn510 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn511 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn512 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn513 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn514 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn515 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn516 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn517 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn518 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn519 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn520 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn521 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn522 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn523 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn524 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn525 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn526 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn527 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn528 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn529 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn530 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn531 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn532 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn533 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn534 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn535 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn536 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn537 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn538 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn539 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn540 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn541 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn542 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn543 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn544 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn545 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn546 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn547 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn548 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn549 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn550 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn551 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn552 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn553 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn554 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn555 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn556 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn557 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn558 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn559 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn560 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn561 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn562 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn563 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn564 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn565 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn566 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn567 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn568 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn569 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn570 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn571 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn572 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn573 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn574 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn575 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn576 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn577 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn578 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn579 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn580 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn581 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn582 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn583 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn584 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn585 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn586 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn587 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn588 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn589 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn590 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn591 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn592 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn593 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn594 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn595 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn596 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn597 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn598 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn599 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn600 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn601 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn602 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn603 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn604 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn605 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn606 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn607 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn608 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn609 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn500 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn610 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn611 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn612 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn613 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn614 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn615 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn616 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn617 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn618 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn619 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn620 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn621 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn622 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn623 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn624 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn625 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn626 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn627 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn628 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn629 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn630 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn631 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn632 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn633 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn634 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn635 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn636 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn637 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn638 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn639 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn640 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn641 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn642 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn643 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn644 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn645 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn646 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn647 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn648 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn649 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn650 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn651 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn652 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn653 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn654 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn655 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn501 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn656 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn657 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn658 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn659 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn660 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn661 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn662 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn663 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn664 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn665 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn666 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn667 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn668 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn669 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn670 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn671 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn672 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn673 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn674 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn675 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn676 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn677 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn678 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn679 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn680 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn681 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn682 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn683 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn684 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn685 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn686 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn687 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn688 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn689 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn690 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn691 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn692 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn693 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn694 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn695 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn696 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn697 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn698 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn699 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn700 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn701 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn702 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn703 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn704 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn705 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn706 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn707 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn708 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn709 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn710 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn711 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn712 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn713 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn714 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn715 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn716 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn717 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn718 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn719 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn720 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn721 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn722 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn723 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn724 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn725 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn726 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn727 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn728 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn729 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn730 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn731 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn732 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn733 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn734 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn735 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn736 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn737 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn738 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn739 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn740 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn741 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn742 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn743 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn744 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn745 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn746 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn747 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn748 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn749 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn750 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn751 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn752 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn753 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn754 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn755 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn756 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn502 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn757 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn503 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn758 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn504 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn759 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn505 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn760 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn506 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn761 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn507 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn762 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn763 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn764 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn765 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn766 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn767 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn768 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn769 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn770 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn771 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn772 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn773 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn774 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn775 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn776 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn777 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn778 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn779 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn780 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn781 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn782 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn783 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn784 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn785 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn786 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn787 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn788 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn789 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn790 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn791 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn792 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn793 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn794 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn795 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn796 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn797 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn798 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn799 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn800 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn801 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn802 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn803 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn804 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn805 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn806 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn807 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn808 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn809 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn810 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn811 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn812 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn813 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn814 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn815 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn816 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn817 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn818 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn819 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn820 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn821 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn822 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn823 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn824 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn825 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn826 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn827 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn828 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn829 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn830 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn831 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn832 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn833 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn834 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn835 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn836 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn837 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn838 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn839 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn840 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn841 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn842 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn843 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn844 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn845 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn846 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn847 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn848 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn849 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn850 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn851 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn852 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn853 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn854 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn855 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn856 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn857 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn858 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn859 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
