/*
 * Writes one changed row of CLTraItmRpt item report data back to storage, taking every column as a
 * string. The class derives from Component and carries attributes that let design tools show it in
 * the toolbox, open it in code view and list it as a data object. Its Update overload here is a
 * convenience entry point: callers pass the row's new values and then its original values. The
 * method hands these unchanged to a wider Update overload of the same class, adding the original
 * CLTID once more as the final argument. No fields are read or changed here, and the int result
 * comes straight back from that wider overload.
 */
namespace DordaFen.DordaFenDBDataSetTableAdapters {
    
    
    /// <summary>
    ///Represents the connection and commands used to retrieve and save data.
    ///</summary>
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    [global::System.ComponentModel.ToolboxItem(true)]
    [global::System.ComponentModel.DataObjectAttribute(true)]
    [global::System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" +
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
    [global::System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")]
    public partial class CLTraItmRptTableAdapter : global::System.ComponentModel.Component {

        /// <summary>
        /// Update takes 57 new column values, then the row's integer Original_CLTID, then the same
        /// 57 columns again with an Original_ prefix holding the values as they were first read,
        /// 115 parameters in all. There is no parameter for a new CLTID, so this overload keeps the
        /// row's identifier as it was. The DataObjectMethod attribute marks it as the default
        /// update method for data-source tooling, and it is virtual so a subclass may replace it.
        /// Every value, including quantities, rates, tax percentages and totals, is a string, so
        /// callers must format numbers as text before calling.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        [global::System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")]
        [global::System.ComponentModel.DataObjectMethodAttribute(global::System.ComponentModel.DataObjectMethodType.Update, true)]
        [global::System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Design", "CA1061:DoNotHideBaseClassMethods")]
        [global::System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1809:AvoidExcessiveLocals", Justification="Generated code")]
        public virtual int Update(
                    string iDate, 
                    string iBranch, 
                    string iVoucher, 
                    string iVoucherType, 
                    string iInvNo, 
                    string iParty, 
                    string iTaxNo, 
                    string iReference, 
                    string iPriceList, 
                    string iEmployee, 
                    string iMOP, 
                    string iUser, 
                    string iItemName, 
                    string iItemOthLang, 
                    string iItemCode, 
                    string iBarcode, 
                    string iModeOfItem, 
                    string iUnit, 
                    string iCategory, 
                    string iManufacturer, 
                    string iRack, 
                    string iSection, 
                    string iCountryOfOrigin, 
                    string iBatchCode, 
                    string iExpiryDate, 
                    string iTaxClass, 
                    string iTaxPer, 
                    string iQty, 
                    string iRate, 
                    string iDiscountPerPerItem, 
                    string iDiscountAmtPerItem, 
                    string iTaxableRatePerItem, 
                    string iTaxRatePerItem, 
                    string iTaxableRateWithTax, 
                    string iSGSTPer, 
                    string iSGSTAmt, 
                    string iCGSTPer, 
                    string iCGSTAmt, 
                    string iIGSTPer, 
                    string iIGSTAmt, 
                    string iCessPer, 
                    string iCessAmt, 
                    string iGrandTotal, 
                    string iDiscountTotal, 
                    string iTaxableTotal, 
                    string iTaxTotal, 
                    string iNetTotal, 
                    string iLineDescription, 
                    string iImportingStatus, 
                    string iCostRate, 
                    string iProfitPerqty, 
                    string iProfitTotal, 
                    string iProfitPer, 
                    string iFreeAmt, 
                    string iFreeQty, 
                    string iNonTaxableAmt, 
                    string iStockInHand, 
                    int Original_CLTID, 
                    string Original_iDate, 
                    string Original_iBranch, 
                    string Original_iVoucher, 
                    string Original_iVoucherType, 
                    string Original_iInvNo, 
                    string Original_iParty, 
                    string Original_iTaxNo, 
                    string Original_iReference, 
                    string Original_iPriceList, 
                    string Original_iEmployee, 
                    string Original_iMOP, 
                    string Original_iUser, 
                    string Original_iItemName, 
                    string Original_iItemOthLang, 
                    string Original_iItemCode, 
                    string Original_iBarcode, 
                    string Original_iModeOfItem, 
                    string Original_iUnit, 
                    string Original_iCategory, 
                    string Original_iManufacturer, 
                    string Original_iRack, 
                    string Original_iSection, 
                    string Original_iCountryOfOrigin, 
                    string Original_iBatchCode, 
                    string Original_iExpiryDate, 
                    string Original_iTaxClass, 
                    string Original_iTaxPer, 
                    string Original_iQty, 
                    string Original_iRate, 
                    string Original_iDiscountPerPerItem, 
                    string Original_iDiscountAmtPerItem, 
                    string Original_iTaxableRatePerItem, 
                    string Original_iTaxRatePerItem, 
                    string Original_iTaxableRateWithTax, 
                    string Original_iSGSTPer, 
                    string Original_iSGSTAmt, 
                    string Original_iCGSTPer, 
                    string Original_iCGSTAmt, 
                    string Original_iIGSTPer, 
                    string Original_iIGSTAmt, 
                    string Original_iCessPer, 
                    string Original_iCessAmt, 
                    string Original_iGrandTotal, 
                    string Original_iDiscountTotal, 
                    string Original_iTaxableTotal, 
                    string Original_iTaxTotal, 
                    string Original_iNetTotal, 
                    string Original_iLineDescription, 
                    string Original_iImportingStatus, 
                    string Original_iCostRate, 
                    string Original_iProfitPerqty, 
                    string Original_iProfitTotal, 
                    string Original_iProfitPer, 
                    string Original_iFreeAmt, 
                    string Original_iFreeQty, 
                    string Original_iNonTaxableAmt, 
                    string Original_iStockInHand) {
            // Arguments are forwarded strictly by position: the 57 new values, then
            // Original_CLTID, then the 57 original values, and then Original_CLTID a second time,
            // 116 in all. Repeating Original_CLTID at the end means the only CLTID value this path
            // can pass on is the original one. Because every column except CLTID is a string,
            // reordering or swapping two arguments here still compiles. For example, exchanging
            // iSGSTAmt and iCGSTAmt would pass each amount in the other's position with no error.
            // Any change to the column list must keep the parameter order of both overloads
            // matched.
            return this.Update(iDate, iBranch, iVoucher, iVoucherType, iInvNo, iParty, iTaxNo, iReference, iPriceList, iEmployee, iMOP, iUser, iItemName, iItemOthLang, iItemCode, iBarcode, iModeOfItem, iUnit, iCategory, iManufacturer, iRack, iSection, iCountryOfOrigin, iBatchCode, iExpiryDate, iTaxClass, iTaxPer, iQty, iRate, iDiscountPerPerItem, iDiscountAmtPerItem, iTaxableRatePerItem, iTaxRatePerItem, iTaxableRateWithTax, iSGSTPer, iSGSTAmt, iCGSTPer, iCGSTAmt, iIGSTPer, iIGSTAmt, iCessPer, iCessAmt, iGrandTotal, iDiscountTotal, iTaxableTotal, iTaxTotal, iNetTotal, iLineDescription, iImportingStatus, iCostRate, iProfitPerqty, iProfitTotal, iProfitPer, iFreeAmt, iFreeQty, iNonTaxableAmt, iStockInHand, Original_CLTID, Original_iDate, Original_iBranch, Original_iVoucher, Original_iVoucherType, Original_iInvNo, Original_iParty, Original_iTaxNo, Original_iReference, Original_iPriceList, Original_iEmployee, Original_iMOP, Original_iUser, Original_iItemName, Original_iItemOthLang, Original_iItemCode, Original_iBarcode, Original_iModeOfItem, Original_iUnit, Original_iCategory, Original_iManufacturer, Original_iRack, Original_iSection, Original_iCountryOfOrigin, Original_iBatchCode, Original_iExpiryDate, Original_iTaxClass, Original_iTaxPer, Original_iQty, Original_iRate, Original_iDiscountPerPerItem, Original_iDiscountAmtPerItem, Original_iTaxableRatePerItem, Original_iTaxRatePerItem, Original_iTaxableRateWithTax, Original_iSGSTPer, Original_iSGSTAmt, Original_iCGSTPer, Original_iCGSTAmt, Original_iIGSTPer, Original_iIGSTAmt, Original_iCessPer, Original_iCessAmt, Original_iGrandTotal, Original_iDiscountTotal, Original_iTaxableTotal, Original_iTaxTotal, Original_iNetTotal, Original_iLineDescription, Original_iImportingStatus, Original_iCostRate, Original_iProfitPerqty, Original_iProfitTotal, Original_iProfitPer, Original_iFreeAmt, Original_iFreeQty, Original_iNonTaxableAmt, Original_iStockInHand, Original_CLTID);
        }
    }
}
