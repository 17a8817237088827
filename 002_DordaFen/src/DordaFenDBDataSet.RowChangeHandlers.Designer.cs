namespace DordaFen {
    /// <summary>
    ///Represents a strongly typed in-memory cache of data.
    ///</summary>
    public partial class DordaFenDBDataSet : global::System.Data.DataSet {

        public delegate void UsrPrmissRowChangeEventHandler(object sender, UsrPrmissRowChangeEvent e);

        public delegate void PaymentFileTBLRowChangeEventHandler(object sender, PaymentFileTBLRowChangeEvent e);

        public delegate void TransactionSingleTBLRowChangeEventHandler(object sender, TransactionSingleTBLRowChangeEvent e);

        public delegate void ReportTittleRowChangeEventHandler(object sender, ReportTittleRowChangeEvent e);

        public delegate void SMSTemplateTBLRowChangeEventHandler(object sender, SMSTemplateTBLRowChangeEvent e);

        public delegate void StockOrderRequestRowChangeEventHandler(object sender, StockOrderRequestRowChangeEvent e);

        public delegate void TradingAccountRowChangeEventHandler(object sender, TradingAccountRowChangeEvent e);

        public delegate void SectionsTBLRowChangeEventHandler(object sender, SectionsTBLRowChangeEvent e);

        public delegate void ReminderRowChangeEventHandler(object sender, ReminderRowChangeEvent e);

        public delegate void PayRollRowChangeEventHandler(object sender, PayRollRowChangeEvent e);

        public delegate void StkRptWidthRpRowChangeEventHandler(object sender, StkRptWidthRpRowChangeEvent e);

        public delegate void TaxHeadTblRowChangeEventHandler(object sender, TaxHeadTblRowChangeEvent e);

        public delegate void UnitConvertionHeadRowChangeEventHandler(object sender, UnitConvertionHeadRowChangeEvent e);

        public delegate void ProjectLabelsTBLRowChangeEventHandler(object sender, ProjectLabelsTBLRowChangeEvent e);

        public delegate void TransactioRpdWidthRowChangeEventHandler(object sender, TransactioRpdWidthRowChangeEvent e);

        public delegate void ShiftTenderTblRowChangeEventHandler(object sender, ShiftTenderTblRowChangeEvent e);

        public delegate void StateListTBLRowChangeEventHandler(object sender, StateListTBLRowChangeEvent e);

        public delegate void RackHeadTblRowChangeEventHandler(object sender, RackHeadTblRowChangeEvent e);

        public delegate void SerialsTBLRowChangeEventHandler(object sender, SerialsTBLRowChangeEvent e);

        public delegate void TaxSummaryTBLRowChangeEventHandler(object sender, TaxSummaryTBLRowChangeEvent e);

        public delegate void ProjectHeadRowChangeEventHandler(object sender, ProjectHeadRowChangeEvent e);

        public delegate void SummariseSingleRptRowChangeEventHandler(object sender, SummariseSingleRptRowChangeEvent e);

        public delegate void TransactionsTBLRowChangeEventHandler(object sender, TransactionsTBLRowChangeEvent e);

        public delegate void SMSSettingsTBLRowChangeEventHandler(object sender, SMSSettingsTBLRowChangeEvent e);

        public delegate void ShiftsRowChangeEventHandler(object sender, ShiftsRowChangeEvent e);

        public delegate void UnitTblRowChangeEventHandler(object sender, UnitTblRowChangeEvent e);

        public delegate void ZPOSReportRowChangeEventHandler(object sender, ZPOSReportRowChangeEvent e);

        public delegate void PhysicalInventoryRegisterRowChangeEventHandler(object sender, PhysicalInventoryRegisterRowChangeEvent e);

        public delegate void VCRefHeadRowChangeEventHandler(object sender, VCRefHeadRowChangeEvent e);

        public delegate void StockLocationHeadRowChangeEventHandler(object sender, StockLocationHeadRowChangeEvent e);

        public delegate void WIPStagesRowChangeEventHandler(object sender, WIPStagesRowChangeEvent e);

        public delegate void ProjectItemHeadRowChangeEventHandler(object sender, ProjectItemHeadRowChangeEvent e);

        public delegate void UserAcc2RowChangeEventHandler(object sender, UserAcc2RowChangeEvent e);

        public delegate void YearEndBalanceTBLRowChangeEventHandler(object sender, YearEndBalanceTBLRowChangeEvent e);

        public delegate void SummarisedTraItmRptRowChangeEventHandler(object sender, SummarisedTraItmRptRowChangeEvent e);

        public delegate void SMSStoreTBLRowChangeEventHandler(object sender, SMSStoreTBLRowChangeEvent e);

        public delegate void SerialsLedTBLRowChangeEventHandler(object sender, SerialsLedTBLRowChangeEvent e);

        public delegate void TaxCategoryHeadRowChangeEventHandler(object sender, TaxCategoryHeadRowChangeEvent e);

        public delegate void ProfitMarginTBLRowChangeEventHandler(object sender, ProfitMarginTBLRowChangeEvent e);

        public delegate void VoucherNamesTBLRowChangeEventHandler(object sender, VoucherNamesTBLRowChangeEvent e);

        public delegate void WIPCategoryHeadRowChangeEventHandler(object sender, WIPCategoryHeadRowChangeEvent e);

        public delegate void VoucherSettingTBLRowChangeEventHandler(object sender, VoucherSettingTBLRowChangeEvent e);
    }
}
#pragma warning restore 1591
