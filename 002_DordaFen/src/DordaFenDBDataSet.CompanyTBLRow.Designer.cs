using System;
using System.CodeDom.Compiler;
using System.Data;
using System.Diagnostics;
using System.Runtime.CompilerServices;
using System.Xml.Serialization;
using System.Data.SqlTypes;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen {
    public partial class DordaFenDBDataSet : DataSet {

        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        public partial class BVSettleRow : DataRow {

            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetSettledVCNoNull() {
                this[this.tableBVSettle.SettledVCNoColumn] = Convert.DBNull;
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsSettleAmountNull() {
                return this.IsNull(this.tableBVSettle.SettleAmountColumn);
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetSettleAmountNull() {
                this[this.tableBVSettle.SettleAmountColumn] = Convert.DBNull;
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsBranchNull() {
                return this.IsNull(this.tableBVSettle.BranchColumn);
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetBranchNull() {
                this[this.tableBVSettle.BranchColumn] = Convert.DBNull;
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsSettledVCNameNull() {
                return this.IsNull(this.tableBVSettle.SettledVCNameColumn);
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetSettledVCNameNull() {
                this[this.tableBVSettle.SettledVCNameColumn] = Convert.DBNull;
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsSetleBillReferenceNull() {
                return this.IsNull(this.tableBVSettle.SetleBillReferenceColumn);
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetSetleBillReferenceNull() {
                this[this.tableBVSettle.SetleBillReferenceColumn] = Convert.DBNull;
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsSetleVCDateNull() {
                return this.IsNull(this.tableBVSettle.SetleVCDateColumn);
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetSetleVCDateNull() {
                this[this.tableBVSettle.SetleVCDateColumn] = Convert.DBNull;
            }
        }
        
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        public class CategoryHeadRow : DataRow {
            
            private CategoryHeadDataTable tableCategoryHead;

            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            internal CategoryHeadRow(DataRowBuilder rb) : 
                    base(rb) {
                this.tableCategoryHead = ((CategoryHeadDataTable)(this.Table));
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public int CatID {
                get {
                    return ((int)(this[this.tableCategoryHead.CatIDColumn]));
                }
                set {
                    this[this.tableCategoryHead.CatIDColumn] = value;
                }
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public string CategoryName {
                get {
                    try {
                        return ((string)(this[this.tableCategoryHead.CategoryNameColumn]));
                    }
                    catch (InvalidCastException e) {
                        throw new StrongTypingException("The value for column \'CategoryName\' in table \'CategoryHead\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCategoryHead.CategoryNameColumn] = value;
                }
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public byte[] CategoryPicture {
                get {
                    try {
                        return ((byte[])(this[this.tableCategoryHead.CategoryPictureColumn]));
                    }
                    catch (InvalidCastException e) {
                        throw new StrongTypingException("The value for column \'CategoryPicture\' in table \'CategoryHead\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCategoryHead.CategoryPictureColumn] = value;
                }
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public string CategoryDefTaxClass {
                get {
                    try {
                        return ((string)(this[this.tableCategoryHead.CategoryDefTaxClassColumn]));
                    }
                    catch (InvalidCastException e) {
                        throw new StrongTypingException("The value for column \'CategoryDefTaxClass\' in table \'CategoryHead\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCategoryHead.CategoryDefTaxClassColumn] = value;
                }
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsCategoryNameNull() {
                return this.IsNull(this.tableCategoryHead.CategoryNameColumn);
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetCategoryNameNull() {
                this[this.tableCategoryHead.CategoryNameColumn] = Convert.DBNull;
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsCategoryPictureNull() {
                return this.IsNull(this.tableCategoryHead.CategoryPictureColumn);
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetCategoryPictureNull() {
                this[this.tableCategoryHead.CategoryPictureColumn] = Convert.DBNull;
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsCategoryDefTaxClassNull() {
                return this.IsNull(this.tableCategoryHead.CategoryDefTaxClassColumn);
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetCategoryDefTaxClassNull() {
                this[this.tableCategoryHead.CategoryDefTaxClassColumn] = Convert.DBNull;
            }
        }
        
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        public partial class CompanyTBLRow : DataRow {
            
            private CompanyTBLDataTable tableCompanyTBL;

            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            internal CompanyTBLRow(DataRowBuilder rb) : 
                    base(rb) {
                this.tableCompanyTBL = ((CompanyTBLDataTable)(this.Table));
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public int ComID {
                get {
                    return ((int)(this[this.tableCompanyTBL.ComIDColumn]));
                }
                set {
                    this[this.tableCompanyTBL.ComIDColumn] = value;
                }
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public string ComName {
                get {
                    try {
                        return ((string)(this[this.tableCompanyTBL.ComNameColumn]));
                    }
                    catch (InvalidCastException e) {
                        throw new StrongTypingException("The value for column \'ComName\' in table \'CompanyTBL\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCompanyTBL.ComNameColumn] = value;
                }
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public string ComTaxNo {
                get {
                    try {
                        return ((string)(this[this.tableCompanyTBL.ComTaxNoColumn]));
                    }
                    catch (InvalidCastException e) {
                        throw new StrongTypingException("The value for column \'ComTaxNo\' in table \'CompanyTBL\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCompanyTBL.ComTaxNoColumn] = value;
                }
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public string ComCountry {
                get {
                    try {
                        return ((string)(this[this.tableCompanyTBL.ComCountryColumn]));
                    }
                    catch (InvalidCastException e) {
                        throw new StrongTypingException("The value for column \'ComCountry\' in table \'CompanyTBL\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCompanyTBL.ComCountryColumn] = value;
                }
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public string ComState {
                get {
                    try {
                        return ((string)(this[this.tableCompanyTBL.ComStateColumn]));
                    }
                    catch (InvalidCastException e) {
                        throw new StrongTypingException("The value for column \'ComState\' in table \'CompanyTBL\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCompanyTBL.ComStateColumn] = value;
                }
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public string ComAddress {
                get {
                    try {
                        return ((string)(this[this.tableCompanyTBL.ComAddressColumn]));
                    }
                    catch (InvalidCastException e) {
                        throw new StrongTypingException("The value for column \'ComAddress\' in table \'CompanyTBL\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCompanyTBL.ComAddressColumn] = value;
                }
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public byte[] ComLogo {
                get {
                    try {
                        return ((byte[])(this[this.tableCompanyTBL.ComLogoColumn]));
                    }
                    catch (InvalidCastException e) {
                        throw new StrongTypingException("The value for column \'ComLogo\' in table \'CompanyTBL\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCompanyTBL.ComLogoColumn] = value;
                }
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public string ComCurrencyMode {
                get {
                    try {
                        return ((string)(this[this.tableCompanyTBL.ComCurrencyModeColumn]));
                    }
                    catch (InvalidCastException e) {
                        throw new StrongTypingException("The value for column \'ComCurrencyMode\' in table \'CompanyTBL\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCompanyTBL.ComCurrencyModeColumn] = value;
                }
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public string ComMajorCur {
                get {
                    try {
                        return ((string)(this[this.tableCompanyTBL.ComMajorCurColumn]));
                    }
                    catch (InvalidCastException e) {
                        throw new StrongTypingException("The value for column \'ComMajorCur\' in table \'CompanyTBL\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCompanyTBL.ComMajorCurColumn] = value;
                }
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public string ComMinorCur {
                get {
                    try {
                        return ((string)(this[this.tableCompanyTBL.ComMinorCurColumn]));
                    }
                    catch (InvalidCastException e) {
                        throw new StrongTypingException("The value for column \'ComMinorCur\' in table \'CompanyTBL\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCompanyTBL.ComMinorCurColumn] = value;
                }
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public string ComSymbol {
                get {
                    try {
                        return ((string)(this[this.tableCompanyTBL.ComSymbolColumn]));
                    }
                    catch (InvalidCastException e) {
                        throw new StrongTypingException("The value for column \'ComSymbol\' in table \'CompanyTBL\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCompanyTBL.ComSymbolColumn] = value;
                }
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public System.DateTime ComFinancialYearStart {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableCompanyTBL.ComFinancialYearStartColumn]));
                    }
                    catch (InvalidCastException e) {
                        throw new StrongTypingException("The value for column \'ComFinancialYearStart\' in table \'CompanyTBL\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCompanyTBL.ComFinancialYearStartColumn] = value;
                }
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public System.DateTime ComFinancialYearEnd {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableCompanyTBL.ComFinancialYearEndColumn]));
                    }
                    catch (InvalidCastException e) {
                        throw new StrongTypingException("The value for column \'ComFinancialYearEnd\' in table \'CompanyTBL\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCompanyTBL.ComFinancialYearEndColumn] = value;
                }
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public string ComDesimalPls {
                get {
                    try {
                        return ((string)(this[this.tableCompanyTBL.ComDesimalPlsColumn]));
                    }
                    catch (InvalidCastException e) {
                        throw new StrongTypingException("The value for column \'ComDesimalPls\' in table \'CompanyTBL\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCompanyTBL.ComDesimalPlsColumn] = value;
                }
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public string ComBranch {
                get {
                    try {
                        return ((string)(this[this.tableCompanyTBL.ComBranchColumn]));
                    }
                    catch (InvalidCastException e) {
                        throw new StrongTypingException("The value for column \'ComBranch\' in table \'CompanyTBL\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCompanyTBL.ComBranchColumn] = value;
                }
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public string ComTaxType {
                get {
                    try {
                        return ((string)(this[this.tableCompanyTBL.ComTaxTypeColumn]));
                    }
                    catch (InvalidCastException e) {
                        throw new StrongTypingException("The value for column \'ComTaxType\' in table \'CompanyTBL\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCompanyTBL.ComTaxTypeColumn] = value;
                }
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public string ComStockCalculationMode {
                get {
                    try {
                        return ((string)(this[this.tableCompanyTBL.ComStockCalculationModeColumn]));
                    }
                    catch (InvalidCastException e) {
                        throw new StrongTypingException("The value for column \'ComStockCalculationMode\' in table \'CompanyTBL\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCompanyTBL.ComStockCalculationModeColumn] = value;
                }
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public string ComBatchWiseCosting {
                get {
                    try {
                        return ((string)(this[this.tableCompanyTBL.ComBatchWiseCostingColumn]));
                    }
                    catch (InvalidCastException e) {
                        throw new StrongTypingException("The value for column \'ComBatchWiseCosting\' in table \'CompanyTBL\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCompanyTBL.ComBatchWiseCostingColumn] = value;
                }
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public string ComTransactionQRcode {
                get {
                    try {
                        return ((string)(this[this.tableCompanyTBL.ComTransactionQRcodeColumn]));
                    }
                    catch (InvalidCastException e) {
                        throw new StrongTypingException("The value for column \'ComTransactionQRcode\' in table \'CompanyTBL\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCompanyTBL.ComTransactionQRcodeColumn] = value;
                }
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public string DutyAndTaxesPosting {
                get {
                    try {
                        return ((string)(this[this.tableCompanyTBL.DutyAndTaxesPostingColumn]));
                    }
                    catch (InvalidCastException e) {
                        throw new StrongTypingException("The value for column \'DutyAndTaxesPosting\' in table \'CompanyTBL\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCompanyTBL.DutyAndTaxesPostingColumn] = value;
                }
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public string CompContactNo {
                get {
                    try {
                        return ((string)(this[this.tableCompanyTBL.CompContactNoColumn]));
                    }
                    catch (InvalidCastException e) {
                        throw new StrongTypingException("The value for column \'CompContactNo\' in table \'CompanyTBL\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCompanyTBL.CompContactNoColumn] = value;
                }
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public string CompEmail {
                get {
                    try {
                        return ((string)(this[this.tableCompanyTBL.CompEmailColumn]));
                    }
                    catch (InvalidCastException e) {
                        throw new StrongTypingException("The value for column \'CompEmail\' in table \'CompanyTBL\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCompanyTBL.CompEmailColumn] = value;
                }
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public string CompLocation {
                get {
                    try {
                        return ((string)(this[this.tableCompanyTBL.CompLocationColumn]));
                    }
                    catch (InvalidCastException e) {
                        throw new StrongTypingException("The value for column \'CompLocation\' in table \'CompanyTBL\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCompanyTBL.CompLocationColumn] = value;
                }
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public string CompBasicSettings {
                get {
                    try {
                        return ((string)(this[this.tableCompanyTBL.CompBasicSettingsColumn]));
                    }
                    catch (InvalidCastException e) {
                        throw new StrongTypingException("The value for column \'CompBasicSettings\' in table \'CompanyTBL\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCompanyTBL.CompBasicSettingsColumn] = value;
                }
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public string CompNHRA {
                get {
                    try {
                        return ((string)(this[this.tableCompanyTBL.CompNHRAColumn]));
                    }
                    catch (InvalidCastException e) {
                        throw new StrongTypingException("The value for column \'CompNHRA\' in table \'CompanyTBL\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCompanyTBL.CompNHRAColumn] = value;
                }
            }
            
            [DebuggerNonUserCode()]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public string Zreport {
                get {
                    try {
                        return ((string)(this[this.tableCompanyTBL.ZreportColumn]));
                    }
                    catch (InvalidCastException e) {
                        throw new StrongTypingException("The value for column \'Zreport\' in table \'CompanyTBL\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCompanyTBL.ZreportColumn] = value;
                }
            }
        }
    }
}
