namespace DordaFen.DordaFenDBDataSetTableAdapters {
    using System;
    using System.Data;
    using System.Data.SqlClient;
    
    
    /// <summary>
    ///Represents the connection and commands used to retrieve and save data.
    ///</summary>
    public partial class ProjectHeadTableAdapter : global::System.ComponentModel.Component {

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        [global::System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")]
        [global::System.ComponentModel.DataObjectMethodAttribute(global::System.ComponentModel.DataObjectMethodType.Insert, true)]
        public virtual int Insert(
                    string ProjectDescription, 
                    string ProjectCustomer, 
                    string ProjectCustomerAddress, 
                    string ProjectCustomerMobile, 
                    string ProjectLocation, 
                    System.Nullable<System.DateTime> ProjectStartDate, 
                    System.Nullable<System.DateTime> ProjectEndDate, 
                    System.Nullable<System.DateTime> ProjectActulDate, 
                    string ProjectStatus, 
                    System.Nullable<decimal> ProjectEstimatedAmount, 
                    System.Nullable<decimal> ProjectActualAmount, 
                    System.Nullable<decimal> ProjectCost, 
                    string ProjectTaxClass, 
                    System.Nullable<decimal> ProjectTaxPer, 
                    System.Nullable<decimal> ProjectCollectedAmount, 
                    System.Nullable<decimal> ProjectBalanceAmount, 
                    string ProjectSupervaisor, 
                    string ProjectReference, 
                    string ProjectDetails, 
                    string ProjectFinishedInv, 
                    System.Nullable<System.DateTime> ProjectInvDate, 
                    System.Nullable<decimal> ProjectProfit, 
                    string FinishedPer, 
                    string ProjBranch, 
                    System.Nullable<int> ProjVcNo, 
                    string ProjectAssignedPersons, 
                    System.Nullable<decimal> ProjectBankINVAmt, 
                    System.Nullable<decimal> ProjectCashINVAmt, 
                    System.Nullable<decimal> ProjectReceiptAmt, 
                    string ProjectCustom1, 
                    string ProjectCustom2, 
                    string ProjectCustom3, 
                    string ProjectCustom4, 
                    string ProjectCustom5, 
                    string ProjectRefNo, 
                    string DateModified, 
                    string ProjectWIPCategory) {
            if ((ProjectDescription == null)) {
                this.Adapter.InsertCommand.Parameters[0].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[0].Value = ((string)(ProjectDescription));
            }
            if ((ProjectCustomer == null)) {
                this.Adapter.InsertCommand.Parameters[1].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[1].Value = ((string)(ProjectCustomer));
            }
            if ((ProjectCustomerAddress == null)) {
                this.Adapter.InsertCommand.Parameters[2].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[2].Value = ((string)(ProjectCustomerAddress));
            }
            if ((ProjectCustomerMobile == null)) {
                this.Adapter.InsertCommand.Parameters[3].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[3].Value = ((string)(ProjectCustomerMobile));
            }
            if ((ProjectLocation == null)) {
                this.Adapter.InsertCommand.Parameters[4].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[4].Value = ((string)(ProjectLocation));
            }
            if ((ProjectStartDate.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[5].Value = ((System.DateTime)(ProjectStartDate.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[5].Value = global::System.DBNull.Value;
            }
            if ((ProjectEndDate.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[6].Value = ((System.DateTime)(ProjectEndDate.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[6].Value = global::System.DBNull.Value;
            }
            if ((ProjectActulDate.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[7].Value = ((System.DateTime)(ProjectActulDate.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[7].Value = global::System.DBNull.Value;
            }
            if ((ProjectStatus == null)) {
                this.Adapter.InsertCommand.Parameters[8].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[8].Value = ((string)(ProjectStatus));
            }
            if ((ProjectEstimatedAmount.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[9].Value = ((decimal)(ProjectEstimatedAmount.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[9].Value = global::System.DBNull.Value;
            }
            if ((ProjectActualAmount.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[10].Value = ((decimal)(ProjectActualAmount.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[10].Value = global::System.DBNull.Value;
            }
            if ((ProjectCost.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[11].Value = ((decimal)(ProjectCost.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[11].Value = global::System.DBNull.Value;
            }
            if ((ProjectTaxClass == null)) {
                this.Adapter.InsertCommand.Parameters[12].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[12].Value = ((string)(ProjectTaxClass));
            }
            if ((ProjectTaxPer.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[13].Value = ((decimal)(ProjectTaxPer.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[13].Value = global::System.DBNull.Value;
            }
            if ((ProjectCollectedAmount.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[14].Value = ((decimal)(ProjectCollectedAmount.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[14].Value = global::System.DBNull.Value;
            }
            if ((ProjectBalanceAmount.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[15].Value = ((decimal)(ProjectBalanceAmount.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[15].Value = global::System.DBNull.Value;
            }
            if ((ProjectSupervaisor == null)) {
                this.Adapter.InsertCommand.Parameters[16].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[16].Value = ((string)(ProjectSupervaisor));
            }
            if ((ProjectReference == null)) {
                this.Adapter.InsertCommand.Parameters[17].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[17].Value = ((string)(ProjectReference));
            }
            if ((ProjectDetails == null)) {
                this.Adapter.InsertCommand.Parameters[18].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[18].Value = ((string)(ProjectDetails));
            }
            if ((ProjectFinishedInv == null)) {
                this.Adapter.InsertCommand.Parameters[19].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[19].Value = ((string)(ProjectFinishedInv));
            }
            if ((ProjectInvDate.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[20].Value = ((System.DateTime)(ProjectInvDate.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[20].Value = global::System.DBNull.Value;
            }
            if ((ProjectProfit.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[21].Value = ((decimal)(ProjectProfit.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[21].Value = global::System.DBNull.Value;
            }
            if ((FinishedPer == null)) {
                this.Adapter.InsertCommand.Parameters[22].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[22].Value = ((string)(FinishedPer));
            }
            if ((ProjBranch == null)) {
                this.Adapter.InsertCommand.Parameters[23].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[23].Value = ((string)(ProjBranch));
            }
            if ((ProjVcNo.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[24].Value = ((int)(ProjVcNo.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[24].Value = global::System.DBNull.Value;
            }
            if ((ProjectAssignedPersons == null)) {
                this.Adapter.InsertCommand.Parameters[25].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[25].Value = ((string)(ProjectAssignedPersons));
            }
            if ((ProjectBankINVAmt.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[26].Value = ((decimal)(ProjectBankINVAmt.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[26].Value = global::System.DBNull.Value;
            }
            if ((ProjectCashINVAmt.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[27].Value = ((decimal)(ProjectCashINVAmt.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[27].Value = global::System.DBNull.Value;
            }
            if ((ProjectReceiptAmt.HasValue == true)) {
                this.Adapter.InsertCommand.Parameters[28].Value = ((decimal)(ProjectReceiptAmt.Value));
            }
            else {
                this.Adapter.InsertCommand.Parameters[28].Value = global::System.DBNull.Value;
            }
            if ((ProjectCustom1 == null)) {
                this.Adapter.InsertCommand.Parameters[29].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[29].Value = ((string)(ProjectCustom1));
            }
            if ((ProjectCustom2 == null)) {
                this.Adapter.InsertCommand.Parameters[30].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[30].Value = ((string)(ProjectCustom2));
            }
            if ((ProjectCustom3 == null)) {
                this.Adapter.InsertCommand.Parameters[31].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[31].Value = ((string)(ProjectCustom3));
            }
            if ((ProjectCustom4 == null)) {
                this.Adapter.InsertCommand.Parameters[32].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[32].Value = ((string)(ProjectCustom4));
            }
            if ((ProjectCustom5 == null)) {
                this.Adapter.InsertCommand.Parameters[33].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[33].Value = ((string)(ProjectCustom5));
            }
            if ((ProjectRefNo == null)) {
                this.Adapter.InsertCommand.Parameters[34].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[34].Value = ((string)(ProjectRefNo));
            }
            if ((DateModified == null)) {
                this.Adapter.InsertCommand.Parameters[35].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[35].Value = ((string)(DateModified));
            }
            if ((ProjectWIPCategory == null)) {
                this.Adapter.InsertCommand.Parameters[36].Value = global::System.DBNull.Value;
            }
            else {
                this.Adapter.InsertCommand.Parameters[36].Value = ((string)(ProjectWIPCategory));
            }
            System.Data.ConnectionState previousConnectionState = this.Adapter.InsertCommand.Connection.State;
            if (((this.Adapter.InsertCommand.Connection.State & System.Data.ConnectionState.Open) 
                        != System.Data.ConnectionState.Open)) {
                this.Adapter.InsertCommand.Connection.Open();
            }
            int returnValue;
            try {
                returnValue = this.Adapter.InsertCommand.ExecuteNonQuery();
            }
            finally {
                if ((previousConnectionState == System.Data.ConnectionState.Closed)) {
                    this.Adapter.InsertCommand.Connection.Close();
                }
            }
            return returnValue;
        }
    }
}
