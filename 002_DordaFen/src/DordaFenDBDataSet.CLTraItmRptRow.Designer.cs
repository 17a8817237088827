using System;
using System.CodeDom.Compiler;
using System.Data;
using System.Diagnostics;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    public partial class DordaFenDBDataSet
    {
        public partial class CLTraItmRptRow
        {
            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsiCategoryNull()
            {
                return this.IsNull(this.tableCLTraItmRpt.iCategoryColumn);
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetiCategoryNull()
            {
                this[this.tableCLTraItmRpt.iCategoryColumn] = Convert.DBNull;
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsiManufacturerNull()
            {
                return this.IsNull(this.tableCLTraItmRpt.iManufacturerColumn);
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetiManufacturerNull()
            {
                this[this.tableCLTraItmRpt.iManufacturerColumn] = Convert.DBNull;
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsiRackNull()
            {
                return this.IsNull(this.tableCLTraItmRpt.iRackColumn);
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetiRackNull()
            {
                this[this.tableCLTraItmRpt.iRackColumn] = Convert.DBNull;
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsiSectionNull()
            {
                return this.IsNull(this.tableCLTraItmRpt.iSectionColumn);
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetiSectionNull()
            {
                this[this.tableCLTraItmRpt.iSectionColumn] = Convert.DBNull;
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsiCountryOfOriginNull()
            {
                return this.IsNull(this.tableCLTraItmRpt.iCountryOfOriginColumn);
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetiCountryOfOriginNull()
            {
                this[this.tableCLTraItmRpt.iCountryOfOriginColumn] = Convert.DBNull;
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsiBatchCodeNull()
            {
                return this.IsNull(this.tableCLTraItmRpt.iBatchCodeColumn);
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetiBatchCodeNull()
            {
                this[this.tableCLTraItmRpt.iBatchCodeColumn] = Convert.DBNull;
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsiExpiryDateNull()
            {
                return this.IsNull(this.tableCLTraItmRpt.iExpiryDateColumn);
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetiExpiryDateNull()
            {
                this[this.tableCLTraItmRpt.iExpiryDateColumn] = Convert.DBNull;
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsiTaxClassNull()
            {
                return this.IsNull(this.tableCLTraItmRpt.iTaxClassColumn);
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetiTaxClassNull()
            {
                this[this.tableCLTraItmRpt.iTaxClassColumn] = Convert.DBNull;
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsiTaxPerNull()
            {
                return this.IsNull(this.tableCLTraItmRpt.iTaxPerColumn);
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetiTaxPerNull()
            {
                this[this.tableCLTraItmRpt.iTaxPerColumn] = Convert.DBNull;
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsiQtyNull()
            {
                return this.IsNull(this.tableCLTraItmRpt.iQtyColumn);
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetiQtyNull()
            {
                this[this.tableCLTraItmRpt.iQtyColumn] = Convert.DBNull;
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsiRateNull()
            {
                return this.IsNull(this.tableCLTraItmRpt.iRateColumn);
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetiRateNull()
            {
                this[this.tableCLTraItmRpt.iRateColumn] = Convert.DBNull;
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsiDiscountPerPerItemNull()
            {
                return this.IsNull(this.tableCLTraItmRpt.iDiscountPerPerItemColumn);
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetiDiscountPerPerItemNull()
            {
                this[this.tableCLTraItmRpt.iDiscountPerPerItemColumn] = Convert.DBNull;
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsiDiscountAmtPerItemNull()
            {
                return this.IsNull(this.tableCLTraItmRpt.iDiscountAmtPerItemColumn);
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetiDiscountAmtPerItemNull()
            {
                this[this.tableCLTraItmRpt.iDiscountAmtPerItemColumn] = Convert.DBNull;
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsiTaxableRatePerItemNull()
            {
                return this.IsNull(this.tableCLTraItmRpt.iTaxableRatePerItemColumn);
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetiTaxableRatePerItemNull()
            {
                this[this.tableCLTraItmRpt.iTaxableRatePerItemColumn] = Convert.DBNull;
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsiTaxRatePerItemNull()
            {
                return this.IsNull(this.tableCLTraItmRpt.iTaxRatePerItemColumn);
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetiTaxRatePerItemNull()
            {
                this[this.tableCLTraItmRpt.iTaxRatePerItemColumn] = Convert.DBNull;
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsiTaxableRateWithTaxNull()
            {
                return this.IsNull(this.tableCLTraItmRpt.iTaxableRateWithTaxColumn);
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetiTaxableRateWithTaxNull()
            {
                this[this.tableCLTraItmRpt.iTaxableRateWithTaxColumn] = Convert.DBNull;
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsiSGSTPerNull()
            {
                return this.IsNull(this.tableCLTraItmRpt.iSGSTPerColumn);
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetiSGSTPerNull()
            {
                this[this.tableCLTraItmRpt.iSGSTPerColumn] = Convert.DBNull;
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsiSGSTAmtNull()
            {
                return this.IsNull(this.tableCLTraItmRpt.iSGSTAmtColumn);
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetiSGSTAmtNull()
            {
                this[this.tableCLTraItmRpt.iSGSTAmtColumn] = Convert.DBNull;
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsiCGSTPerNull()
            {
                return this.IsNull(this.tableCLTraItmRpt.iCGSTPerColumn);
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetiCGSTPerNull()
            {
                this[this.tableCLTraItmRpt.iCGSTPerColumn] = Convert.DBNull;
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsiCGSTAmtNull()
            {
                return this.IsNull(this.tableCLTraItmRpt.iCGSTAmtColumn);
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetiCGSTAmtNull()
            {
                this[this.tableCLTraItmRpt.iCGSTAmtColumn] = Convert.DBNull;
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsiIGSTPerNull()
            {
                return this.IsNull(this.tableCLTraItmRpt.iIGSTPerColumn);
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetiIGSTPerNull()
            {
                this[this.tableCLTraItmRpt.iIGSTPerColumn] = Convert.DBNull;
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsiIGSTAmtNull()
            {
                return this.IsNull(this.tableCLTraItmRpt.iIGSTAmtColumn);
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetiIGSTAmtNull()
            {
                this[this.tableCLTraItmRpt.iIGSTAmtColumn] = Convert.DBNull;
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsiCessPerNull()
            {
                return this.IsNull(this.tableCLTraItmRpt.iCessPerColumn);
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetiCessPerNull()
            {
                this[this.tableCLTraItmRpt.iCessPerColumn] = Convert.DBNull;
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsiCessAmtNull()
            {
                return this.IsNull(this.tableCLTraItmRpt.iCessAmtColumn);
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetiCessAmtNull()
            {
                this[this.tableCLTraItmRpt.iCessAmtColumn] = Convert.DBNull;
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsiGrandTotalNull()
            {
                return this.IsNull(this.tableCLTraItmRpt.iGrandTotalColumn);
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetiGrandTotalNull()
            {
                this[this.tableCLTraItmRpt.iGrandTotalColumn] = Convert.DBNull;
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsiDiscountTotalNull()
            {
                return this.IsNull(this.tableCLTraItmRpt.iDiscountTotalColumn);
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetiDiscountTotalNull()
            {
                this[this.tableCLTraItmRpt.iDiscountTotalColumn] = Convert.DBNull;
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsiTaxableTotalNull()
            {
                return this.IsNull(this.tableCLTraItmRpt.iTaxableTotalColumn);
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetiTaxableTotalNull()
            {
                this[this.tableCLTraItmRpt.iTaxableTotalColumn] = Convert.DBNull;
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsiTaxTotalNull()
            {
                return this.IsNull(this.tableCLTraItmRpt.iTaxTotalColumn);
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetiTaxTotalNull()
            {
                this[this.tableCLTraItmRpt.iTaxTotalColumn] = Convert.DBNull;
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsiNetTotalNull()
            {
                return this.IsNull(this.tableCLTraItmRpt.iNetTotalColumn);
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetiNetTotalNull()
            {
                this[this.tableCLTraItmRpt.iNetTotalColumn] = Convert.DBNull;
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsiLineDescriptionNull()
            {
                return this.IsNull(this.tableCLTraItmRpt.iLineDescriptionColumn);
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetiLineDescriptionNull()
            {
                this[this.tableCLTraItmRpt.iLineDescriptionColumn] = Convert.DBNull;
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsiImportingStatusNull()
            {
                return this.IsNull(this.tableCLTraItmRpt.iImportingStatusColumn);
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetiImportingStatusNull()
            {
                this[this.tableCLTraItmRpt.iImportingStatusColumn] = Convert.DBNull;
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsiCostRateNull()
            {
                return this.IsNull(this.tableCLTraItmRpt.iCostRateColumn);
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetiCostRateNull()
            {
                this[this.tableCLTraItmRpt.iCostRateColumn] = Convert.DBNull;
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsiProfitPerqtyNull()
            {
                return this.IsNull(this.tableCLTraItmRpt.iProfitPerqtyColumn);
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetiProfitPerqtyNull()
            {
                this[this.tableCLTraItmRpt.iProfitPerqtyColumn] = Convert.DBNull;
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsiProfitTotalNull()
            {
                return this.IsNull(this.tableCLTraItmRpt.iProfitTotalColumn);
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetiProfitTotalNull()
            {
                this[this.tableCLTraItmRpt.iProfitTotalColumn] = Convert.DBNull;
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsiProfitPerNull()
            {
                return this.IsNull(this.tableCLTraItmRpt.iProfitPerColumn);
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetiProfitPerNull()
            {
                this[this.tableCLTraItmRpt.iProfitPerColumn] = Convert.DBNull;
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsiFreeQtyNull()
            {
                return this.IsNull(this.tableCLTraItmRpt.iFreeQtyColumn);
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetiFreeQtyNull()
            {
                this[this.tableCLTraItmRpt.iFreeQtyColumn] = Convert.DBNull;
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsiFreeAmtNull()
            {
                return this.IsNull(this.tableCLTraItmRpt.iFreeAmtColumn);
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetiFreeAmtNull()
            {
                this[this.tableCLTraItmRpt.iFreeAmtColumn] = Convert.DBNull;
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsiNonTaxableAmtNull()
            {
                return this.IsNull(this.tableCLTraItmRpt.iNonTaxableAmtColumn);
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetiNonTaxableAmtNull()
            {
                this[this.tableCLTraItmRpt.iNonTaxableAmtColumn] = Convert.DBNull;
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public bool IsiStockInHandNull()
            {
                return this.IsNull(this.tableCLTraItmRpt.iStockInHandColumn);
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public void SetiStockInHandNull()
            {
                this[this.tableCLTraItmRpt.iStockInHandColumn] = Convert.DBNull;
            }
        }

        public partial class CLTraSingleRptRow : DataRow
        {
            private DordaFenDBDataSet.CLTraSingleRptDataTable tableCLTraSingleRpt;

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            internal CLTraSingleRptRow(DataRowBuilder rb) : base(rb)
            {
                this.tableCLTraSingleRpt = (DordaFenDBDataSet.CLTraSingleRptDataTable)this.Table;
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public int CLSRID
            {
                get
                {
                    return Conversions.ToInteger(this[this.tableCLTraSingleRpt.CLSRIDColumn]);
                }
                set
                {
                    this[this.tableCLTraSingleRpt.CLSRIDColumn] = value;
                }
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public string SDate
            {
                get
                {
                    try
                    {
                        return Conversions.ToString(this[this.tableCLTraSingleRpt.SDateColumn]);
                    }
                    catch (InvalidCastException e)
                    {
                        throw new StrongTypingException("The value for column 'SDate' in table 'CLTraSingleRpt' is DBNull.", e);
                    }
                }
                set
                {
                    this[this.tableCLTraSingleRpt.SDateColumn] = value;
                }
            }

            [DebuggerNonUserCode]
            [GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
            public string SVoucher
            {
                get
                {
                    try
                    {
                        return Conversions.ToString(this[this.tableCLTraSingleRpt.SVoucherColumn]);
                    }
                    catch (InvalidCastException e)
                    {
                        throw new StrongTypingException("The value for column 'SVoucher' in table 'CLTraSingleRpt' is DBNull.", e);
                    }
                }
                set
                {
                    this[this.tableCLTraSingleRpt.SVoucherColumn] = value;
                }
            }
        }
    }
}
