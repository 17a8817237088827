' Layout of the application settings screen: creates the controls the other pieces of this class
' declare and binds the company fields to CompanyTBL (the country's currency fields to CountryListTBL),
' as the code reads them; written from the declared fields and the code (no designer copy survives).
Partial Class ApplicationSettingsFrm
    Inherits System.Windows.Forms.Form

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
        Me.CompanyTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CompanyTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter()
        Me.CountryListTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CountryListTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.CountryListTBLTableAdapter()
        Me.StateListTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StateListTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.StateListTBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.CompanyTBLBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.CompanyTBLBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TittleHead = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.ComIDTextBox = New System.Windows.Forms.TextBox()
        Me.ComNameTextBox = New System.Windows.Forms.TextBox()
        Me.ComTaxNoTextBox = New System.Windows.Forms.TextBox()
        Me.ComAddressTextBox = New System.Windows.Forms.TextBox()
        Me.ComMajorCurTextBox = New System.Windows.Forms.TextBox()
        Me.ComMinorCurTextBox = New System.Windows.Forms.TextBox()
        Me.ComSymbolTextBox = New System.Windows.Forms.TextBox()
        Me.ComDesimalPlsTextBox = New System.Windows.Forms.TextBox()
        Me.CompLocationTextBox = New System.Windows.Forms.TextBox()
        Me.CompEmailTextBox = New System.Windows.Forms.TextBox()
        Me.CompContactNoTextBox = New System.Windows.Forms.TextBox()
        Me.WScaleQtyIdendificationTextBox = New System.Windows.Forms.TextBox()
        Me.WScaleWeightIdendificationTextBox = New System.Windows.Forms.TextBox()
        Me.WScaleWeightFractionTextBox = New System.Windows.Forms.TextBox()
        Me.WScaleRateDigitsTextBox = New System.Windows.Forms.TextBox()
        Me.WScaleWeightDigitsTextBox = New System.Windows.Forms.TextBox()
        Me.WScaleBarcodeDigitsTextBox = New System.Windows.Forms.TextBox()
        Me.BankSWIFTTextBox = New System.Windows.Forms.TextBox()
        Me.BankTranferIDorIBANTextBox = New System.Windows.Forms.TextBox()
        Me.BankAccountNumberTextBox = New System.Windows.Forms.TextBox()
        Me.BankAccountNameTextBox = New System.Windows.Forms.TextBox()
        Me.BankNameTextBox = New System.Windows.Forms.TextBox()
        Me.ConCurrencyModeTextBox = New System.Windows.Forms.TextBox()
        Me.CurMajorCurrencyTextBox = New System.Windows.Forms.TextBox()
        Me.CurMinorCurrTextBox = New System.Windows.Forms.TextBox()
        Me.CurDecimalPlaceTextBox = New System.Windows.Forms.TextBox()
        Me.CurSymbolTextBox = New System.Windows.Forms.TextBox()
        Me.CurDefTaxTypeTextBox = New System.Windows.Forms.TextBox()
        Me.PathTxt = New System.Windows.Forms.TextBox()
        Me.ComCurrencyModeComboBox = New System.Windows.Forms.ComboBox()
        Me.ComTaxTypeComboBox = New System.Windows.Forms.ComboBox()
        Me.ComStateComboBox = New System.Windows.Forms.ComboBox()
        Me.ComCountryComboBox = New System.Windows.Forms.ComboBox()
        Me.ComStockCalculationModeComboBox = New System.Windows.Forms.ComboBox()
        Me.ComTransactionQRcodeComboBox = New System.Windows.Forms.ComboBox()
        Me.ComBatchWiseCostingComboBox = New System.Windows.Forms.ComboBox()
        Me.DutyAndTaxesPostingComboBox = New System.Windows.Forms.ComboBox()
        Me.CompNHRAComboBox = New System.Windows.Forms.ComboBox()
        Me.CompKOTComboBox = New System.Windows.Forms.ComboBox()
        Me.WeighingScaleStatusComboBox = New System.Windows.Forms.ComboBox()
        Me.InventoryLedgerPostingComboBox = New System.Windows.Forms.ComboBox()
        Me.CmbDesimal = New System.Windows.Forms.ComboBox()
        Me.BranchCmb = New System.Windows.Forms.ComboBox()
        Me.PortCombo = New System.Windows.Forms.ComboBox()
        Me.StopBitsCmbo = New System.Windows.Forms.ComboBox()
        Me.PartyCombo = New System.Windows.Forms.ComboBox()
        Me.DataBitsCombo = New System.Windows.Forms.ComboBox()
        Me.BndrateCombo = New System.Windows.Forms.ComboBox()
        Me.AutBackupCMB = New System.Windows.Forms.ComboBox()
        Me.ItemListManageCmb = New System.Windows.Forms.ComboBox()
        Me.dateselectcmb = New System.Windows.Forms.ComboBox()
        Me.interfacecombo = New System.Windows.Forms.ComboBox()
        Me.ZreportComboBox = New System.Windows.Forms.ComboBox()
        Me.LineCombo = New System.Windows.Forms.ComboBox()
        Me.ComFinancialYearStartDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.ComFinancialYearEndDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.ASCheck = New System.Windows.Forms.CheckBox()
        Me.EditableCost = New System.Windows.Forms.CheckBox()
        Me.ComLogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.BankPaymetnQRPictureBox = New System.Windows.Forms.PictureBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.ScreenLink = New System.Windows.Forms.LinkLabel()
        Me.DeleteLink = New System.Windows.Forms.LinkLabel()
        Me.QRLink = New System.Windows.Forms.LinkLabel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.Button52 = New System.Windows.Forms.Button()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.Button54 = New System.Windows.Forms.Button()
        Me.ViewReport = New System.Windows.Forms.Button()
        Me.PathBTN = New System.Windows.Forms.Button()
        Me.RestartBtn = New System.Windows.Forms.Button()
        Me.SaveScale = New System.Windows.Forms.Button()
        Me.FTP_Btn = New System.Windows.Forms.Button()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CountryListTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StateListTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.CompanyTBLBindingSource.DataMember = "CompanyTBL"
        Me.CompanyTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.CompanyTBLTableAdapter.ClearBeforeFill = True
        Me.CountryListTBLBindingSource.DataMember = "CountryListTBL"
        Me.CountryListTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.CountryListTBLTableAdapter.ClearBeforeFill = True
        Me.StateListTBLBindingSource.DataMember = "StateListTBL"
        Me.StateListTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.StateListTBLTableAdapter.ClearBeforeFill = True
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CompanyTBLTableAdapter = Me.CompanyTBLTableAdapter
        Me.TableAdapterManager.UpdateOrder = DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.CompanyTBLBindingNavigator.BindingSource = Me.CompanyTBLBindingSource
        Me.CompanyTBLBindingNavigator.Items.Add(Me.CompanyTBLBindingNavigatorSaveItem)
        Me.CompanyTBLBindingNavigatorSaveItem.Name = "CompanyTBLBindingNavigatorSaveItem"
        Me.CompanyTBLBindingNavigatorSaveItem.Text = "Save Data"
        Me.CompanyTBLBindingNavigator.Visible = False
        '
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Height = 30
        Me.Panel2.Controls.Add(Me.TittleHead)
        Me.TittleHead.AutoSize = True
        Me.TittleHead.Text = "Application Settings"
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Text = "Company"
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Text = "Pole Display"
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Text = "General"
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Text = "Stock"
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Text = "Weighing Scale"
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Text = "Bank"
        Me.ComIDTextBox.Location = New System.Drawing.Point(8, 8)
        Me.ComIDTextBox.Name = "ComIDTextBox"
        Me.TabPage1.Controls.Add(Me.ComIDTextBox)
        Me.ComNameTextBox.Location = New System.Drawing.Point(258, 8)
        Me.ComNameTextBox.Name = "ComNameTextBox"
        Me.TabPage1.Controls.Add(Me.ComNameTextBox)
        Me.ComTaxNoTextBox.Location = New System.Drawing.Point(508, 8)
        Me.ComTaxNoTextBox.Name = "ComTaxNoTextBox"
        Me.TabPage1.Controls.Add(Me.ComTaxNoTextBox)
        Me.ComAddressTextBox.Location = New System.Drawing.Point(8, 38)
        Me.ComAddressTextBox.Name = "ComAddressTextBox"
        Me.TabPage1.Controls.Add(Me.ComAddressTextBox)
        Me.ComMajorCurTextBox.Location = New System.Drawing.Point(258, 38)
        Me.ComMajorCurTextBox.Name = "ComMajorCurTextBox"
        Me.TabPage1.Controls.Add(Me.ComMajorCurTextBox)
        Me.ComMinorCurTextBox.Location = New System.Drawing.Point(508, 38)
        Me.ComMinorCurTextBox.Name = "ComMinorCurTextBox"
        Me.TabPage1.Controls.Add(Me.ComMinorCurTextBox)
        Me.ComSymbolTextBox.Location = New System.Drawing.Point(8, 68)
        Me.ComSymbolTextBox.Name = "ComSymbolTextBox"
        Me.TabPage1.Controls.Add(Me.ComSymbolTextBox)
        Me.ComDesimalPlsTextBox.Location = New System.Drawing.Point(258, 68)
        Me.ComDesimalPlsTextBox.Name = "ComDesimalPlsTextBox"
        Me.TabPage1.Controls.Add(Me.ComDesimalPlsTextBox)
        Me.CompLocationTextBox.Location = New System.Drawing.Point(508, 68)
        Me.CompLocationTextBox.Name = "CompLocationTextBox"
        Me.TabPage1.Controls.Add(Me.CompLocationTextBox)
        Me.CompEmailTextBox.Location = New System.Drawing.Point(8, 98)
        Me.CompEmailTextBox.Name = "CompEmailTextBox"
        Me.TabPage1.Controls.Add(Me.CompEmailTextBox)
        Me.CompContactNoTextBox.Location = New System.Drawing.Point(258, 98)
        Me.CompContactNoTextBox.Name = "CompContactNoTextBox"
        Me.TabPage1.Controls.Add(Me.CompContactNoTextBox)
        Me.ConCurrencyModeTextBox.Location = New System.Drawing.Point(508, 98)
        Me.ConCurrencyModeTextBox.Name = "ConCurrencyModeTextBox"
        Me.TabPage1.Controls.Add(Me.ConCurrencyModeTextBox)
        Me.CurMajorCurrencyTextBox.Location = New System.Drawing.Point(8, 128)
        Me.CurMajorCurrencyTextBox.Name = "CurMajorCurrencyTextBox"
        Me.TabPage1.Controls.Add(Me.CurMajorCurrencyTextBox)
        Me.CurMinorCurrTextBox.Location = New System.Drawing.Point(258, 128)
        Me.CurMinorCurrTextBox.Name = "CurMinorCurrTextBox"
        Me.TabPage1.Controls.Add(Me.CurMinorCurrTextBox)
        Me.CurDecimalPlaceTextBox.Location = New System.Drawing.Point(508, 128)
        Me.CurDecimalPlaceTextBox.Name = "CurDecimalPlaceTextBox"
        Me.TabPage1.Controls.Add(Me.CurDecimalPlaceTextBox)
        Me.CurSymbolTextBox.Location = New System.Drawing.Point(8, 158)
        Me.CurSymbolTextBox.Name = "CurSymbolTextBox"
        Me.TabPage1.Controls.Add(Me.CurSymbolTextBox)
        Me.CurDefTaxTypeTextBox.Location = New System.Drawing.Point(258, 158)
        Me.CurDefTaxTypeTextBox.Name = "CurDefTaxTypeTextBox"
        Me.TabPage1.Controls.Add(Me.CurDefTaxTypeTextBox)
        Me.ComCurrencyModeComboBox.Location = New System.Drawing.Point(508, 158)
        Me.ComCurrencyModeComboBox.Name = "ComCurrencyModeComboBox"
        Me.TabPage1.Controls.Add(Me.ComCurrencyModeComboBox)
        Me.ComTaxTypeComboBox.Location = New System.Drawing.Point(8, 188)
        Me.ComTaxTypeComboBox.Name = "ComTaxTypeComboBox"
        Me.TabPage1.Controls.Add(Me.ComTaxTypeComboBox)
        Me.ComStateComboBox.Location = New System.Drawing.Point(258, 188)
        Me.ComStateComboBox.Name = "ComStateComboBox"
        Me.TabPage1.Controls.Add(Me.ComStateComboBox)
        Me.ComCountryComboBox.Location = New System.Drawing.Point(508, 188)
        Me.ComCountryComboBox.Name = "ComCountryComboBox"
        Me.TabPage1.Controls.Add(Me.ComCountryComboBox)
        Me.ComStockCalculationModeComboBox.Location = New System.Drawing.Point(8, 218)
        Me.ComStockCalculationModeComboBox.Name = "ComStockCalculationModeComboBox"
        Me.TabPage1.Controls.Add(Me.ComStockCalculationModeComboBox)
        Me.ComTransactionQRcodeComboBox.Location = New System.Drawing.Point(258, 218)
        Me.ComTransactionQRcodeComboBox.Name = "ComTransactionQRcodeComboBox"
        Me.TabPage1.Controls.Add(Me.ComTransactionQRcodeComboBox)
        Me.ComBatchWiseCostingComboBox.Location = New System.Drawing.Point(508, 218)
        Me.ComBatchWiseCostingComboBox.Name = "ComBatchWiseCostingComboBox"
        Me.TabPage1.Controls.Add(Me.ComBatchWiseCostingComboBox)
        Me.DutyAndTaxesPostingComboBox.Location = New System.Drawing.Point(8, 248)
        Me.DutyAndTaxesPostingComboBox.Name = "DutyAndTaxesPostingComboBox"
        Me.TabPage1.Controls.Add(Me.DutyAndTaxesPostingComboBox)
        Me.CompNHRAComboBox.Location = New System.Drawing.Point(258, 248)
        Me.CompNHRAComboBox.Name = "CompNHRAComboBox"
        Me.TabPage1.Controls.Add(Me.CompNHRAComboBox)
        Me.CompKOTComboBox.Location = New System.Drawing.Point(508, 248)
        Me.CompKOTComboBox.Name = "CompKOTComboBox"
        Me.TabPage1.Controls.Add(Me.CompKOTComboBox)
        Me.InventoryLedgerPostingComboBox.Location = New System.Drawing.Point(8, 278)
        Me.InventoryLedgerPostingComboBox.Name = "InventoryLedgerPostingComboBox"
        Me.TabPage1.Controls.Add(Me.InventoryLedgerPostingComboBox)
        Me.CmbDesimal.Location = New System.Drawing.Point(258, 278)
        Me.CmbDesimal.Name = "CmbDesimal"
        Me.TabPage1.Controls.Add(Me.CmbDesimal)
        Me.BranchCmb.Location = New System.Drawing.Point(508, 278)
        Me.BranchCmb.Name = "BranchCmb"
        Me.TabPage1.Controls.Add(Me.BranchCmb)
        Me.ComFinancialYearStartDateTimePicker.Location = New System.Drawing.Point(8, 308)
        Me.ComFinancialYearStartDateTimePicker.Name = "ComFinancialYearStartDateTimePicker"
        Me.TabPage1.Controls.Add(Me.ComFinancialYearStartDateTimePicker)
        Me.ComFinancialYearEndDateTimePicker.Location = New System.Drawing.Point(258, 308)
        Me.ComFinancialYearEndDateTimePicker.Name = "ComFinancialYearEndDateTimePicker"
        Me.TabPage1.Controls.Add(Me.ComFinancialYearEndDateTimePicker)
        Me.ComLogoPictureBox.Location = New System.Drawing.Point(508, 308)
        Me.ComLogoPictureBox.Name = "ComLogoPictureBox"
        Me.TabPage1.Controls.Add(Me.ComLogoPictureBox)
        Me.LinkLabel1.Location = New System.Drawing.Point(8, 338)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.TabPage1.Controls.Add(Me.LinkLabel1)
        Me.LinkLabel2.Location = New System.Drawing.Point(258, 338)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.TabPage1.Controls.Add(Me.LinkLabel2)
        Me.PathTxt.Location = New System.Drawing.Point(508, 338)
        Me.PathTxt.Name = "PathTxt"
        Me.TabPage1.Controls.Add(Me.PathTxt)
        Me.PathBTN.Location = New System.Drawing.Point(8, 368)
        Me.PathBTN.Name = "PathBTN"
        Me.TabPage1.Controls.Add(Me.PathBTN)
        Me.ViewReport.Location = New System.Drawing.Point(258, 368)
        Me.ViewReport.Name = "ViewReport"
        Me.TabPage1.Controls.Add(Me.ViewReport)
        Me.PortCombo.Location = New System.Drawing.Point(8, 8)
        Me.PortCombo.Name = "PortCombo"
        Me.TabPage2.Controls.Add(Me.PortCombo)
        Me.BndrateCombo.Location = New System.Drawing.Point(258, 8)
        Me.BndrateCombo.Name = "BndrateCombo"
        Me.TabPage2.Controls.Add(Me.BndrateCombo)
        Me.DataBitsCombo.Location = New System.Drawing.Point(508, 8)
        Me.DataBitsCombo.Name = "DataBitsCombo"
        Me.TabPage2.Controls.Add(Me.DataBitsCombo)
        Me.PartyCombo.Location = New System.Drawing.Point(8, 38)
        Me.PartyCombo.Name = "PartyCombo"
        Me.TabPage2.Controls.Add(Me.PartyCombo)
        Me.StopBitsCmbo.Location = New System.Drawing.Point(258, 38)
        Me.StopBitsCmbo.Name = "StopBitsCmbo"
        Me.TabPage2.Controls.Add(Me.StopBitsCmbo)
        Me.LineCombo.Location = New System.Drawing.Point(508, 38)
        Me.LineCombo.Name = "LineCombo"
        Me.TabPage2.Controls.Add(Me.LineCombo)
        Me.PictureBox2.Location = New System.Drawing.Point(8, 68)
        Me.PictureBox2.Name = "PictureBox2"
        Me.TabPage2.Controls.Add(Me.PictureBox2)
        Me.ScreenLink.Location = New System.Drawing.Point(258, 68)
        Me.ScreenLink.Name = "ScreenLink"
        Me.TabPage2.Controls.Add(Me.ScreenLink)
        Me.DeleteLink.Location = New System.Drawing.Point(508, 68)
        Me.DeleteLink.Name = "DeleteLink"
        Me.TabPage2.Controls.Add(Me.DeleteLink)
        Me.LinkLabel4.Location = New System.Drawing.Point(8, 98)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.TabPage2.Controls.Add(Me.LinkLabel4)
        Me.Button17.Location = New System.Drawing.Point(258, 98)
        Me.Button17.Name = "Button17"
        Me.TabPage2.Controls.Add(Me.Button17)
        Me.Button18.Location = New System.Drawing.Point(508, 98)
        Me.Button18.Name = "Button18"
        Me.TabPage2.Controls.Add(Me.Button18)
        Me.AutBackupCMB.Location = New System.Drawing.Point(8, 8)
        Me.AutBackupCMB.Name = "AutBackupCMB"
        Me.TabPage3.Controls.Add(Me.AutBackupCMB)
        Me.ItemListManageCmb.Location = New System.Drawing.Point(258, 8)
        Me.ItemListManageCmb.Name = "ItemListManageCmb"
        Me.TabPage3.Controls.Add(Me.ItemListManageCmb)
        Me.dateselectcmb.Location = New System.Drawing.Point(508, 8)
        Me.dateselectcmb.Name = "dateselectcmb"
        Me.TabPage3.Controls.Add(Me.dateselectcmb)
        Me.interfacecombo.Location = New System.Drawing.Point(8, 38)
        Me.interfacecombo.Name = "interfacecombo"
        Me.TabPage3.Controls.Add(Me.interfacecombo)
        Me.ZreportComboBox.Location = New System.Drawing.Point(258, 38)
        Me.ZreportComboBox.Name = "ZreportComboBox"
        Me.TabPage3.Controls.Add(Me.ZreportComboBox)
        Me.Button19.Location = New System.Drawing.Point(508, 38)
        Me.Button19.Name = "Button19"
        Me.TabPage3.Controls.Add(Me.Button19)
        Me.Button20.Location = New System.Drawing.Point(8, 68)
        Me.Button20.Name = "Button20"
        Me.TabPage3.Controls.Add(Me.Button20)
        Me.FTP_Btn.Location = New System.Drawing.Point(258, 68)
        Me.FTP_Btn.Name = "FTP_Btn"
        Me.TabPage3.Controls.Add(Me.FTP_Btn)
        Me.ASCheck.Location = New System.Drawing.Point(8, 8)
        Me.ASCheck.Name = "ASCheck"
        Me.TabPage4.Controls.Add(Me.ASCheck)
        Me.EditableCost.Location = New System.Drawing.Point(258, 8)
        Me.EditableCost.Name = "EditableCost"
        Me.TabPage4.Controls.Add(Me.EditableCost)
        Me.LinkLabel3.Location = New System.Drawing.Point(508, 8)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.TabPage4.Controls.Add(Me.LinkLabel3)
        Me.Button39.Location = New System.Drawing.Point(8, 38)
        Me.Button39.Name = "Button39"
        Me.TabPage4.Controls.Add(Me.Button39)
        Me.WScaleQtyIdendificationTextBox.Location = New System.Drawing.Point(8, 8)
        Me.WScaleQtyIdendificationTextBox.Name = "WScaleQtyIdendificationTextBox"
        Me.TabPage5.Controls.Add(Me.WScaleQtyIdendificationTextBox)
        Me.WScaleWeightIdendificationTextBox.Location = New System.Drawing.Point(258, 8)
        Me.WScaleWeightIdendificationTextBox.Name = "WScaleWeightIdendificationTextBox"
        Me.TabPage5.Controls.Add(Me.WScaleWeightIdendificationTextBox)
        Me.WScaleWeightFractionTextBox.Location = New System.Drawing.Point(508, 8)
        Me.WScaleWeightFractionTextBox.Name = "WScaleWeightFractionTextBox"
        Me.TabPage5.Controls.Add(Me.WScaleWeightFractionTextBox)
        Me.WScaleRateDigitsTextBox.Location = New System.Drawing.Point(8, 38)
        Me.WScaleRateDigitsTextBox.Name = "WScaleRateDigitsTextBox"
        Me.TabPage5.Controls.Add(Me.WScaleRateDigitsTextBox)
        Me.WScaleWeightDigitsTextBox.Location = New System.Drawing.Point(258, 38)
        Me.WScaleWeightDigitsTextBox.Name = "WScaleWeightDigitsTextBox"
        Me.TabPage5.Controls.Add(Me.WScaleWeightDigitsTextBox)
        Me.WScaleBarcodeDigitsTextBox.Location = New System.Drawing.Point(508, 38)
        Me.WScaleBarcodeDigitsTextBox.Name = "WScaleBarcodeDigitsTextBox"
        Me.TabPage5.Controls.Add(Me.WScaleBarcodeDigitsTextBox)
        Me.WeighingScaleStatusComboBox.Location = New System.Drawing.Point(8, 68)
        Me.WeighingScaleStatusComboBox.Name = "WeighingScaleStatusComboBox"
        Me.TabPage5.Controls.Add(Me.WeighingScaleStatusComboBox)
        Me.SaveScale.Location = New System.Drawing.Point(258, 68)
        Me.SaveScale.Name = "SaveScale"
        Me.TabPage5.Controls.Add(Me.SaveScale)
        Me.BankSWIFTTextBox.Location = New System.Drawing.Point(8, 8)
        Me.BankSWIFTTextBox.Name = "BankSWIFTTextBox"
        Me.TabPage6.Controls.Add(Me.BankSWIFTTextBox)
        Me.BankTranferIDorIBANTextBox.Location = New System.Drawing.Point(258, 8)
        Me.BankTranferIDorIBANTextBox.Name = "BankTranferIDorIBANTextBox"
        Me.TabPage6.Controls.Add(Me.BankTranferIDorIBANTextBox)
        Me.BankAccountNumberTextBox.Location = New System.Drawing.Point(508, 8)
        Me.BankAccountNumberTextBox.Name = "BankAccountNumberTextBox"
        Me.TabPage6.Controls.Add(Me.BankAccountNumberTextBox)
        Me.BankAccountNameTextBox.Location = New System.Drawing.Point(8, 38)
        Me.BankAccountNameTextBox.Name = "BankAccountNameTextBox"
        Me.TabPage6.Controls.Add(Me.BankAccountNameTextBox)
        Me.BankNameTextBox.Location = New System.Drawing.Point(258, 38)
        Me.BankNameTextBox.Name = "BankNameTextBox"
        Me.TabPage6.Controls.Add(Me.BankNameTextBox)
        Me.BankPaymetnQRPictureBox.Location = New System.Drawing.Point(508, 38)
        Me.BankPaymetnQRPictureBox.Name = "BankPaymetnQRPictureBox"
        Me.TabPage6.Controls.Add(Me.BankPaymetnQRPictureBox)
        Me.QRLink.Location = New System.Drawing.Point(8, 68)
        Me.QRLink.Name = "QRLink"
        Me.TabPage6.Controls.Add(Me.QRLink)
        Me.Button53.Location = New System.Drawing.Point(258, 68)
        Me.Button53.Name = "Button53"
        Me.TabPage6.Controls.Add(Me.Button53)
        Me.ComIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComID", True))
        Me.ComNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComName", True))
        Me.ComTaxNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComTaxNo", True))
        Me.ComAddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComAddress", True))
        Me.ComMajorCurTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComMajorCur", True))
        Me.ComMinorCurTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComMinorCur", True))
        Me.ComSymbolTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComSymbol", True))
        Me.ComDesimalPlsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComDesimalPls", True))
        Me.CompLocationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "CompLocation", True))
        Me.CompEmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "CompEmail", True))
        Me.CompContactNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "CompContactNo", True))
        Me.WScaleQtyIdendificationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "WScaleQtyIdendification", True))
        Me.WScaleWeightIdendificationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "WScaleWeightIdendification", True))
        Me.WScaleWeightFractionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "WScaleWeightFraction", True))
        Me.WScaleRateDigitsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "WScaleRateDigits", True))
        Me.WScaleWeightDigitsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "WScaleWeightDigits", True))
        Me.WScaleBarcodeDigitsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "WScaleBarcodeDigits", True))
        Me.BankSWIFTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "BankSWIFT", True))
        Me.BankTranferIDorIBANTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "BankTranferIDorIBAN", True))
        Me.BankAccountNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "BankAccountNumber", True))
        Me.BankAccountNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "BankAccountName", True))
        Me.BankNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "BankName", True))
        Me.ConCurrencyModeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CountryListTBLBindingSource, "ConCurrencyMode", True))
        Me.CurMajorCurrencyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CountryListTBLBindingSource, "CurMajorCurrency", True))
        Me.CurMinorCurrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CountryListTBLBindingSource, "CurMinorCurr", True))
        Me.CurDecimalPlaceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CountryListTBLBindingSource, "CurDecimalPlace", True))
        Me.CurSymbolTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CountryListTBLBindingSource, "CurSymbol", True))
        Me.CurDefTaxTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CountryListTBLBindingSource, "CurDefTaxType", True))
        Me.ComCurrencyModeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComCurrencyMode", True))
        Me.ComTaxTypeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComTaxType", True))
        Me.ComStateComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComState", True))
        Me.ComCountryComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComCountry", True))
        Me.ComStockCalculationModeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComStockCalculationMode", True))
        Me.ComTransactionQRcodeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComTransactionQRcode", True))
        Me.ComBatchWiseCostingComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComBatchWiseCosting", True))
        Me.DutyAndTaxesPostingComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "DutyAndTaxesPosting", True))
        Me.CompNHRAComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "CompNHRA", True))
        Me.CompKOTComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "CompKOT", True))
        Me.WeighingScaleStatusComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "WeighingScaleStatus", True))
        Me.InventoryLedgerPostingComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "InventoryLedgerPosting", True))
        Me.ComFinancialYearStartDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CompanyTBLBindingSource, "ComFinancialYearStart", True))
        Me.ComFinancialYearEndDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CompanyTBLBindingSource, "ComFinancialYearEnd", True))
        Me.ComCountryComboBox.DataSource = Me.CountryListTBLBindingSource
        Me.ComCountryComboBox.DisplayMember = "ConCountry"
        Me.ComStateComboBox.DataSource = Me.StateListTBLBindingSource
        Me.ComStateComboBox.DisplayMember = "StState"
        Me.CmbDesimal.Items.AddRange(New Object() {"00", "000", "0000", "00000"})
        Me.ComCurrencyModeComboBox.Items.AddRange(New Object() {"International", "Asian"})
        Me.AutBackupCMB.Items.AddRange(New Object() {"Enable", "Disabled"})
        Me.ASCheck.Text = "Allow"
        Me.EditableCost.Text = "Editable Cost"
        Me.PictureBox2.Visible = False
        Me.ScreenLink.Visible = False
        Me.DeleteLink.Visible = False
        Me.LinkLabel4.Visible = False
        Me.Button15.Text = "X"
        Me.Button15.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Controls.Add(Me.Button15)
        Me.Button17.Text = "Save"
        Me.Button18.Text = "Close"
        Me.Button19.Text = "Save"
        Me.Button39.Text = "Save"
        Me.SaveScale.Text = "Save"
        Me.ViewReport.Text = "Save"
        Me.PathBTN.Text = "..."
        Me.Button53.Text = "Save"
        Me.FTP_Btn.Text = "FTP"
        Me.GroupBox1.Visible = False
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.CompanyTBLBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "ApplicationSettingsFrm"
        Me.Text = "Application Settings"
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CountryListTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StateListTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
