namespace DordaFen
{
    public partial class PasteFrm : global::System.Windows.Forms.Form
    {
        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn282 { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn283 { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn284 { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn285 { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn286 { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn287 { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn288 { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn289 { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn290 { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn291 { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn292 { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn293 { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn294 { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn295 { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn296 { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn297 { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn298 { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn299 { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn300 { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn301 { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn302 { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn303 { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSProjectRef { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSArea { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSTAXCatShortNo { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSPartyState { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSPartyStateCode { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSGSTTransactonType { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSGSTBusinessType { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSConvCurrencyNM { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSConvCurrencyRate { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSConvPriceTotal { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSConvDiscTotal { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSConvNetPriceTotal { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSConvTaxTotal { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSConvNetTotal { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSConvInwords { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSRef1 { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSRef2 { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSRef3 { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSRef4 { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSRef5 { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSRef6 { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSRef7 { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSRef8 { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSRef9 { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSRef10 { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSNonTaxableValue { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSPartyMob { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSPartyAddress { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSOrderType { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSOrderRef { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSProfitPer { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSShift { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSFreeQty { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSFreeAmt { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSOrderID { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSTaxCalculationMode { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSCustomsDate { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSCustomsDocNo { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSCustomsCurrency { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSCustomsBillAmt { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSCustomsCIFValue { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSCustomsDuty { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSCustomsTaxable { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSCustomsVAT { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSCustomsOtherCharges { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSCustomsDefinite { get; set; }

        virtual internal global::System.Windows.Forms.DataGridViewTextBoxColumn MSCustomsMOP { get; set; }

        virtual internal global::System.Windows.Forms.RadioButton RadioButton1 { get; set; }

        virtual internal global::System.Windows.Forms.RadioButton RadioButton2 { get; set; }
    }
}
