namespace DordaFen {
    /// <summary>
    ///Represents a strongly typed in-memory cache of data.
    ///</summary>
    [global::System.Serializable()]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    [global::System.ComponentModel.ToolboxItem(true)]
    [global::System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema")]
    [global::System.Xml.Serialization.XmlRootAttribute("DordaFenDBDataSet")]
    [global::System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")]
    public partial class DordaFenDBDataSet : global::System.Data.DataSet {
        [global::System.Serializable()]
        [global::System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")]
        public partial class TransactioRpdWidthDataTable : global::System.Data.TypedTableBase<TransactioRpdWidthRow> {
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            private void InitClass() {
                this.columnID = new global::System.Data.DataColumn("ID", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnID);
                this.columnComonVcName = new global::System.Data.DataColumn("ComonVcName", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnComonVcName);
                this.columnMDate = new global::System.Data.DataColumn("MDate", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMDate);
                this.columnMBranch = new global::System.Data.DataColumn("MBranch", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMBranch);
                this.columnMVoucher = new global::System.Data.DataColumn("MVoucher", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMVoucher);
                this.columnMVoucherType = new global::System.Data.DataColumn("MVoucherType", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMVoucherType);
                this.columnMInvNo = new global::System.Data.DataColumn("MInvNo", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMInvNo);
                this.columnMParty = new global::System.Data.DataColumn("MParty", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMParty);
                this.columnMTaxNo = new global::System.Data.DataColumn("MTaxNo", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMTaxNo);
                this.columnMRef = new global::System.Data.DataColumn("MRef", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMRef);
                this.columnMPriceList = new global::System.Data.DataColumn("MPriceList", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMPriceList);
                this.columnMEmployee = new global::System.Data.DataColumn("MEmployee", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMEmployee);
                this.columnMMop = new global::System.Data.DataColumn("MMop", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMMop);
                this.columnMUser = new global::System.Data.DataColumn("MUser", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMUser);
                this.columnMItem = new global::System.Data.DataColumn("MItem", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMItem);
                this.columnMItemOthLang = new global::System.Data.DataColumn("MItemOthLang", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMItemOthLang);
                this.columnMItemCode = new global::System.Data.DataColumn("MItemCode", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMItemCode);
                this.columnMBarcode = new global::System.Data.DataColumn("MBarcode", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMBarcode);
                this.columnMModeofitem = new global::System.Data.DataColumn("MModeofitem", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMModeofitem);
                this.columnMUnit = new global::System.Data.DataColumn("MUnit", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMUnit);
                this.columnMCategory = new global::System.Data.DataColumn("MCategory", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMCategory);
                this.columnMManufacturer = new global::System.Data.DataColumn("MManufacturer", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMManufacturer);
                this.columnMRack = new global::System.Data.DataColumn("MRack", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMRack);
                this.columnMBatchCode = new global::System.Data.DataColumn("MBatchCode", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMBatchCode);
                this.columnMExpDate = new global::System.Data.DataColumn("MExpDate", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMExpDate);
                this.columnMTaxClass = new global::System.Data.DataColumn("MTaxClass", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMTaxClass);
                this.columnMTaxPer = new global::System.Data.DataColumn("MTaxPer", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMTaxPer);
                this.columnMQty = new global::System.Data.DataColumn("MQty", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMQty);
                this.columnMRate = new global::System.Data.DataColumn("MRate", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMRate);
                this.columnMDiscPerPerQty = new global::System.Data.DataColumn("MDiscPerPerQty", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMDiscPerPerQty);
                this.columnMDiscAmtPerItem = new global::System.Data.DataColumn("MDiscAmtPerItem", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMDiscAmtPerItem);
                this.columnMTaxableRatePerItem = new global::System.Data.DataColumn("MTaxableRatePerItem", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMTaxableRatePerItem);
                this.columnMTaxRatePerItem = new global::System.Data.DataColumn("MTaxRatePerItem", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMTaxRatePerItem);
                this.columnMTaxableRateWithTax = new global::System.Data.DataColumn("MTaxableRateWithTax", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMTaxableRateWithTax);
                this.columnMGrandTotal = new global::System.Data.DataColumn("MGrandTotal", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMGrandTotal);
                this.columnMDiscTotal = new global::System.Data.DataColumn("MDiscTotal", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMDiscTotal);
                this.columnMTaxableTotal = new global::System.Data.DataColumn("MTaxableTotal", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMTaxableTotal);
                this.columnMTaxTotal = new global::System.Data.DataColumn("MTaxTotal", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMTaxTotal);
                this.columnMNetTotal = new global::System.Data.DataColumn("MNetTotal", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMNetTotal);
                this.columnMCostRate = new global::System.Data.DataColumn("MCostRate", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMCostRate);
                this.columnMProfitPerQty = new global::System.Data.DataColumn("MProfitPerQty", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMProfitPerQty);
                this.columnMProfitTotal = new global::System.Data.DataColumn("MProfitTotal", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMProfitTotal);
                this.columnMLineDescription = new global::System.Data.DataColumn("MLineDescription", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMLineDescription);
                this.columnMImportStatus = new global::System.Data.DataColumn("MImportStatus", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMImportStatus);
                this.columnMSDate = new global::System.Data.DataColumn("MSDate", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMSDate);
                this.columnMSVC = new global::System.Data.DataColumn("MSVC", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMSVC);
                this.columnMSType = new global::System.Data.DataColumn("MSType", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMSType);
                this.columnMSBranch = new global::System.Data.DataColumn("MSBranch", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMSBranch);
                this.columnMSInvNo = new global::System.Data.DataColumn("MSInvNo", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMSInvNo);
                this.columnMSParty = new global::System.Data.DataColumn("MSParty", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMSParty);
                this.columnMSTaxNo = new global::System.Data.DataColumn("MSTaxNo", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMSTaxNo);
                this.columnMSRef = new global::System.Data.DataColumn("MSRef", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMSRef);
                this.columnMSPriceList = new global::System.Data.DataColumn("MSPriceList", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMSPriceList);
                this.columnMSEmployee = new global::System.Data.DataColumn("MSEmployee", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMSEmployee);
                this.columnMSUser = new global::System.Data.DataColumn("MSUser", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMSUser);
                this.columnMSTotQty = new global::System.Data.DataColumn("MSTotQty", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMSTotQty);
                this.columnMSGrandTotal = new global::System.Data.DataColumn("MSGrandTotal", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMSGrandTotal);
                this.columnMSDiscount = new global::System.Data.DataColumn("MSDiscount", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMSDiscount);
                this.columnMSTaxable = new global::System.Data.DataColumn("MSTaxable", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMSTaxable);
                this.columnMSTax = new global::System.Data.DataColumn("MSTax", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMSTax);
                this.columnMSNetAmt = new global::System.Data.DataColumn("MSNetAmt", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMSNetAmt);
                this.columnMSProfit = new global::System.Data.DataColumn("MSProfit", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMSProfit);
                this.columnMSMOP = new global::System.Data.DataColumn("MSMOP", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMSMOP);
                this.columnMSMOPCashAC = new global::System.Data.DataColumn("MSMOPCashAC", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMSMOPCashAC);
                this.columnMSMOPCashAmt = new global::System.Data.DataColumn("MSMOPCashAmt", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMSMOPCashAmt);
                this.columnMSMOPBankAc = new global::System.Data.DataColumn("MSMOPBankAc", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMSMOPBankAc);
                this.columnMSMOPBankAmt = new global::System.Data.DataColumn("MSMOPBankAmt", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMSMOPBankAmt);
                this.columnMSMOPCreditAc = new global::System.Data.DataColumn("MSMOPCreditAc", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMSMOPCreditAc);
                this.columnMSMOPCreditAmt = new global::System.Data.DataColumn("MSMOPCreditAmt", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMSMOPCreditAmt);
                this.columnMSExtraAcc = new global::System.Data.DataColumn("MSExtraAcc", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMSExtraAcc);
                this.columnMSExtraAccDetails = new global::System.Data.DataColumn("MSExtraAccDetails", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMSExtraAccDetails);
                this.columnMSExtraAccAmt = new global::System.Data.DataColumn("MSExtraAccAmt", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMSExtraAccAmt);
                this.columnMSNarration = new global::System.Data.DataColumn("MSNarration", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMSNarration);
                this.columnMSNetMinExtraAcc = new global::System.Data.DataColumn("MSNetMinExtraAcc", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMSNetMinExtraAcc);
                this.columnMSDestBranch = new global::System.Data.DataColumn("MSDestBranch", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMSDestBranch);
                this.columnMSImportingStatus = new global::System.Data.DataColumn("MSImportingStatus", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMSImportingStatus);
                this.Constraints.Add(new global::System.Data.UniqueConstraint("Constraint1", new global::System.Data.DataColumn[] {
                                this.columnID}, true));
                this.columnID.AutoIncrement = true;
                this.columnID.AutoIncrementSeed = -1;
                this.columnID.AutoIncrementStep = -1;
                this.columnID.AllowDBNull = false;
                this.columnID.ReadOnly = true;
                this.columnID.Unique = true;
                this.columnComonVcName.MaxLength = 50;
                this.columnMDate.MaxLength = 50;
                this.columnMBranch.MaxLength = 50;
                this.columnMVoucher.MaxLength = 50;
                this.columnMVoucherType.MaxLength = 50;
                this.columnMInvNo.MaxLength = 50;
                this.columnMParty.MaxLength = 50;
                this.columnMTaxNo.MaxLength = 50;
                this.columnMRef.MaxLength = 50;
                this.columnMPriceList.MaxLength = 50;
                this.columnMEmployee.MaxLength = 50;
                this.columnMMop.MaxLength = 50;
                this.columnMUser.MaxLength = 50;
                this.columnMItem.MaxLength = 50;
                this.columnMItemOthLang.MaxLength = 50;
                this.columnMItemCode.MaxLength = 50;
                this.columnMBarcode.MaxLength = 50;
                this.columnMModeofitem.MaxLength = 50;
                this.columnMUnit.MaxLength = 50;
                this.columnMCategory.MaxLength = 50;
                this.columnMManufacturer.MaxLength = 50;
                this.columnMRack.MaxLength = 50;
                this.columnMBatchCode.MaxLength = 50;
                this.columnMExpDate.MaxLength = 50;
                this.columnMTaxClass.MaxLength = 50;
                this.columnMTaxPer.MaxLength = 50;
                this.columnMQty.MaxLength = 50;
                this.columnMRate.MaxLength = 50;
                this.columnMDiscPerPerQty.MaxLength = 50;
                this.columnMDiscAmtPerItem.MaxLength = 50;
                this.columnMTaxableRatePerItem.MaxLength = 50;
                this.columnMTaxRatePerItem.MaxLength = 50;
                this.columnMTaxableRateWithTax.MaxLength = 50;
                this.columnMGrandTotal.MaxLength = 50;
                this.columnMDiscTotal.MaxLength = 50;
                this.columnMTaxableTotal.MaxLength = 50;
                this.columnMTaxTotal.MaxLength = 50;
                this.columnMNetTotal.MaxLength = 50;
                this.columnMCostRate.MaxLength = 50;
                this.columnMProfitPerQty.MaxLength = 50;
                this.columnMProfitTotal.MaxLength = 50;
                this.columnMLineDescription.MaxLength = 50;
                this.columnMImportStatus.MaxLength = 50;
                this.columnMSDate.MaxLength = 50;
                this.columnMSVC.MaxLength = 50;
                this.columnMSType.MaxLength = 50;
                this.columnMSBranch.MaxLength = 50;
                this.columnMSInvNo.MaxLength = 50;
                this.columnMSParty.MaxLength = 50;
                this.columnMSTaxNo.MaxLength = 50;
                this.columnMSRef.MaxLength = 50;
                this.columnMSPriceList.MaxLength = 50;
                this.columnMSEmployee.MaxLength = 50;
                this.columnMSUser.MaxLength = 50;
                this.columnMSTotQty.MaxLength = 50;
                this.columnMSGrandTotal.MaxLength = 50;
                this.columnMSDiscount.MaxLength = 50;
                this.columnMSTaxable.MaxLength = 50;
                this.columnMSTax.MaxLength = 50;
                this.columnMSNetAmt.MaxLength = 50;
                this.columnMSProfit.MaxLength = 50;
                this.columnMSMOP.MaxLength = 50;
                this.columnMSMOPCashAC.MaxLength = 50;
                this.columnMSMOPCashAmt.MaxLength = 50;
                this.columnMSMOPBankAc.MaxLength = 50;
                this.columnMSMOPBankAmt.MaxLength = 50;
                this.columnMSMOPCreditAc.MaxLength = 50;
                this.columnMSMOPCreditAmt.MaxLength = 50;
                this.columnMSExtraAcc.MaxLength = 50;
                this.columnMSExtraAccDetails.MaxLength = 50;
                this.columnMSExtraAccAmt.MaxLength = 50;
                this.columnMSNarration.MaxLength = 50;
                this.columnMSNetMinExtraAcc.MaxLength = 50;
                this.columnMSDestBranch.MaxLength = 50;
                this.columnMSImportingStatus.MaxLength = 50;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public TransactioRpdWidthRow NewTransactioRpdWidthRow() {
                return ((TransactioRpdWidthRow)(this.NewRow()));
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            protected override global::System.Data.DataRow NewRowFromBuilder(global::System.Data.DataRowBuilder builder) {
                return new TransactioRpdWidthRow(builder);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            protected override global::System.Type GetRowType() {
                return typeof(TransactioRpdWidthRow);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            protected override void OnRowChanged(global::System.Data.DataRowChangeEventArgs e) {
                base.OnRowChanged(e);
                if ((this.TransactioRpdWidthRowChangedEvent != null)) {
                    this.TransactioRpdWidthRowChangedEvent(this, new TransactioRpdWidthRowChangeEvent(((TransactioRpdWidthRow)(e.Row)), e.Action));
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            protected override void OnRowChanging(global::System.Data.DataRowChangeEventArgs e) {
                base.OnRowChanging(e);
                if ((this.TransactioRpdWidthRowChangingEvent != null)) {
                    this.TransactioRpdWidthRowChangingEvent(this, new TransactioRpdWidthRowChangeEvent(((TransactioRpdWidthRow)(e.Row)), e.Action));
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            protected override void OnRowDeleted(global::System.Data.DataRowChangeEventArgs e) {
                base.OnRowDeleted(e);
                if ((this.TransactioRpdWidthRowDeletedEvent != null)) {
                    this.TransactioRpdWidthRowDeletedEvent(this, new TransactioRpdWidthRowChangeEvent(((TransactioRpdWidthRow)(e.Row)), e.Action));
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            protected override void OnRowDeleting(global::System.Data.DataRowChangeEventArgs e) {
                base.OnRowDeleting(e);
                if ((this.TransactioRpdWidthRowDeletingEvent != null)) {
                    this.TransactioRpdWidthRowDeletingEvent(this, new TransactioRpdWidthRowChangeEvent(((TransactioRpdWidthRow)(e.Row)), e.Action));
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void RemoveTransactioRpdWidthRow(TransactioRpdWidthRow row) {
                this.Rows.Remove(row);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public static global::System.Xml.Schema.XmlSchemaComplexType GetTypedTableSchema(global::System.Xml.Schema.XmlSchemaSet xs) {
                global::System.Xml.Schema.XmlSchemaComplexType type = new global::System.Xml.Schema.XmlSchemaComplexType();
                global::System.Xml.Schema.XmlSchemaSequence sequence = new global::System.Xml.Schema.XmlSchemaSequence();
                DordaFenDBDataSet ds = new DordaFenDBDataSet();
                global::System.Xml.Schema.XmlSchemaAny any1 = new global::System.Xml.Schema.XmlSchemaAny();
                any1.Namespace = "http://www.w3.org/2001/XMLSchema";
                any1.MinOccurs = new decimal(0);
                any1.MaxOccurs = decimal.MaxValue;
                any1.ProcessContents = global::System.Xml.Schema.XmlSchemaContentProcessing.Lax;
                sequence.Items.Add(any1);
                global::System.Xml.Schema.XmlSchemaAny any2 = new global::System.Xml.Schema.XmlSchemaAny();
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1";
                any2.MinOccurs = new decimal(1);
                any2.ProcessContents = global::System.Xml.Schema.XmlSchemaContentProcessing.Lax;
                sequence.Items.Add(any2);
                global::System.Xml.Schema.XmlSchemaAttribute attribute1 = new global::System.Xml.Schema.XmlSchemaAttribute();
                attribute1.Name = "namespace";
                attribute1.FixedValue = ds.Namespace;
                type.Attributes.Add(attribute1);
                global::System.Xml.Schema.XmlSchemaAttribute attribute2 = new global::System.Xml.Schema.XmlSchemaAttribute();
                attribute2.Name = "tableTypeName";
                attribute2.FixedValue = "TransactioRpdWidthDataTable";
                type.Attributes.Add(attribute2);
                type.Particle = sequence;
                global::System.Xml.Schema.XmlSchema dsSchema = ds.GetSchemaSerializable();
                if (xs.Contains(dsSchema.TargetNamespace)) {
                    global::System.IO.MemoryStream s1 = new global::System.IO.MemoryStream();
                    global::System.IO.MemoryStream s2 = new global::System.IO.MemoryStream();
                    try {
                        global::System.Xml.Schema.XmlSchema schema = null;
                        dsSchema.Write(s1);
                        for (global::System.Collections.IEnumerator schemas = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator(); schemas.MoveNext(); ) {
                            schema = ((global::System.Xml.Schema.XmlSchema)(schemas.Current));
                            s2.SetLength(0);
                            schema.Write(s2);
                            if ((s1.Length == s2.Length)) {
                                s1.Position = 0;
                                s2.Position = 0;
                                for (; ((s1.Position != s1.Length) 
                                            && (s1.ReadByte() == s2.ReadByte())); ) {
                                    ;
                                }
                                if ((s1.Position == s1.Length)) {
                                    return type;
                                }
                            }
                        }
                    }
                    finally {
                        if ((s1 != null)) {
                            s1.Close();
                        }
                        if ((s2 != null)) {
                            s2.Close();
                        }
                    }
                }
                xs.Add(dsSchema);
                return type;
            }
        }

        [global::System.Serializable()]
        [global::System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")]
        public partial class UnitConvertionHeadDataTable : global::System.Data.TypedTableBase<UnitConvertionHeadRow> {
            
            private global::System.Data.DataColumn columnConvID;

            private global::System.Data.DataColumn columnConvItemCode;

            private global::System.Data.DataColumn columnConvMainUnit;

            private global::System.Data.DataColumn columnConvtedUnit;

            private global::System.Data.DataColumn columnConvUnitOfMessure;

            private global::System.Data.DataColumn columnConvCostPrice;

            private global::System.Data.DataColumn columnConvRetailPrice;

            private global::System.Data.DataColumn columnConvWholesalePrice;

            private global::System.Data.DataColumn columnConvMRP;

            private global::System.Data.DataColumn columnConvBarcode;

            private global::System.Data.DataColumn columnConvItemName;

            private global::System.Data.DataColumn columnConvLastCost;

            private global::System.Data.DataColumn columnConvAverageCost;

            private global::System.Data.DataColumn columnConvLandingCost;

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public UnitConvertionHeadDataTable() {
                this.TableName = "UnitConvertionHead";
                this.BeginInit();
                this.InitClass();
                this.EndInit();
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            internal UnitConvertionHeadDataTable(global::System.Data.DataTable table) {
                this.TableName = table.TableName;
                if ((table.CaseSensitive != table.DataSet.CaseSensitive)) {
                    this.CaseSensitive = table.CaseSensitive;
                }
                if ((table.Locale.ToString() != table.DataSet.Locale.ToString())) {
                    this.Locale = table.Locale;
                }
                if ((table.Namespace != table.DataSet.Namespace)) {
                    this.Namespace = table.Namespace;
                }
                this.Prefix = table.Prefix;
                this.MinimumCapacity = table.MinimumCapacity;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            protected UnitConvertionHeadDataTable(global::System.Runtime.Serialization.SerializationInfo info, global::System.Runtime.Serialization.StreamingContext context) : 
                    base(info, context) {
                this.InitVars();
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public global::System.Data.DataColumn ConvIDColumn {
                get {
                    return this.columnConvID;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public global::System.Data.DataColumn ConvItemCodeColumn {
                get {
                    return this.columnConvItemCode;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public global::System.Data.DataColumn ConvMainUnitColumn {
                get {
                    return this.columnConvMainUnit;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public global::System.Data.DataColumn ConvtedUnitColumn {
                get {
                    return this.columnConvtedUnit;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public global::System.Data.DataColumn ConvUnitOfMessureColumn {
                get {
                    return this.columnConvUnitOfMessure;
                }
            }

            [global::System.Diagnostics.DebuggerBrowsableAttribute(global::System.Diagnostics.DebuggerBrowsableState.Never)]
            private UnitConvertionHeadRowChangeEventHandler UnitConvertionHeadRowChangingEvent;

            [global::System.Diagnostics.DebuggerBrowsableAttribute(global::System.Diagnostics.DebuggerBrowsableState.Never)]
            private UnitConvertionHeadRowChangeEventHandler UnitConvertionHeadRowChangedEvent;

            [global::System.Diagnostics.DebuggerBrowsableAttribute(global::System.Diagnostics.DebuggerBrowsableState.Never)]
            private UnitConvertionHeadRowChangeEventHandler UnitConvertionHeadRowDeletingEvent;

            [global::System.Diagnostics.DebuggerBrowsableAttribute(global::System.Diagnostics.DebuggerBrowsableState.Never)]
            private UnitConvertionHeadRowChangeEventHandler UnitConvertionHeadRowDeletedEvent;
        }
    }
}
#pragma warning restore 1591
