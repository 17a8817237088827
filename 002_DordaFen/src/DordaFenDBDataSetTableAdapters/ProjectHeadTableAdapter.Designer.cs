#pragma warning disable 1591

namespace DordaFen.DordaFenDBDataSetTableAdapters {
    
    
    /// <summary>
    ///Represents the connection and commands used to retrieve and save data.
    ///</summary>
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    [global::System.ComponentModel.ToolboxItem(true)]
    [global::System.ComponentModel.DataObjectAttribute(true)]
    [global::System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
    [global::System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")]
    public partial class ProjectHeadTableAdapter : global::System.ComponentModel.Component {
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        private void InitCommandCollection() {
            this._commandCollection = new global::System.Data.SqlClient.SqlCommand[33];
            this._commandCollection[0] = new global::System.Data.SqlClient.SqlCommand();
            this._commandCollection[0].Connection = this.Connection;
            this._commandCollection[0].CommandText = @"SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, ProjectCustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActulDate, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost, ProjectTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, ProjectSupervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, ProjectInvDate, ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPersons, ProjectBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, ProjectCustom2, ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateModified, ProjectWIPCategory FROM ProjectHead";
            this._commandCollection[0].CommandType = global::System.Data.CommandType.Text;
            this._commandCollection[1] = new global::System.Data.SqlClient.SqlCommand();
            this._commandCollection[1].Connection = this.Connection;
            this._commandCollection[1].CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, Proje" +
                "ctCustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActu" +
                "lDate, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost," +
                " ProjectTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, P" +
                "rojectSupervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, Project" +
                "InvDate, ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPerson" +
                "s, ProjectBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, Proj" +
                "ectCustom2, ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateMo" +
                "dified, ProjectWIPCategory FROM ProjectHead WHERE (ProjBranch = @ProjBranch)";
            this._commandCollection[1].CommandType = global::System.Data.CommandType.Text;
            this._commandCollection[1].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjBranch", global::System.Data.SqlDbType.VarChar, 100, global::System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[2] = new global::System.Data.SqlClient.SqlCommand();
            this._commandCollection[2].Connection = this.Connection;
            this._commandCollection[2].CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, Proje" +
                "ctCustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActu" +
                "lDate, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost," +
                " ProjectTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, P" +
                "rojectSupervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, Project" +
                "InvDate, ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPerson" +
                "s, ProjectBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, Proj" +
                "ectCustom2, ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateMo" +
                "dified, ProjectWIPCategory FROM ProjectHead WHERE (ProjectAssignedPersons LIKE \'%" +
                "\' + @ProjectAssignedPersons + \'%\')";
            this._commandCollection[2].CommandType = global::System.Data.CommandType.Text;
            this._commandCollection[2].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjectAssignedPersons", global::System.Data.SqlDbType.VarChar, 2147483647, global::System.Data.ParameterDirection.Input, 0, 0, "ProjectAssignedPersons", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[3] = new global::System.Data.SqlClient.SqlCommand();
            this._commandCollection[3].Connection = this.Connection;
            this._commandCollection[3].CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, Proje" +
                "ctCustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActu" +
                "lDate, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost," +
                " ProjectTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, P" +
                "rojectSupervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, Project" +
                "InvDate, ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPerson" +
                "s, ProjectBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, Proj" +
                "ectCustom2, ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateMo" +
                "dified, ProjectWIPCategory FROM ProjectHead WHERE (ProjectAssignedPersons LIKE \'%" +
                "\' + @ProjectAssignedPersons + \'%\') AND (ProjBranch = @ProjBranch)";
            this._commandCollection[3].CommandType = global::System.Data.CommandType.Text;
            this._commandCollection[3].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjectAssignedPersons", global::System.Data.SqlDbType.VarChar, 2147483647, global::System.Data.ParameterDirection.Input, 0, 0, "ProjectAssignedPersons", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[3].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjBranch", global::System.Data.SqlDbType.VarChar, 100, global::System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[4] = new global::System.Data.SqlClient.SqlCommand();
            this._commandCollection[4].Connection = this.Connection;
            this._commandCollection[4].CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, Proje" +
                "ctCustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActu" +
                "lDate, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost," +
                " ProjectTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, P" +
                "rojectSupervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, Project" +
                "InvDate, ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPerson" +
                "s, ProjectBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, Proj" +
                "ectCustom2, ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateMo" +
                "dified, ProjectWIPCategory FROM ProjectHead WHERE (ProjectAssignedPersons LIKE \'%" +
                "\' + @ProjectAssignedPersons + \'%\') AND (ProjBranch = @ProjBranch) AND (ProjectSt" +
                "atus = @ProjectStatus)";
            this._commandCollection[4].CommandType = global::System.Data.CommandType.Text;
            this._commandCollection[4].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjectAssignedPersons", global::System.Data.SqlDbType.VarChar, 2147483647, global::System.Data.ParameterDirection.Input, 0, 0, "ProjectAssignedPersons", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[4].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjBranch", global::System.Data.SqlDbType.VarChar, 100, global::System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[4].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjectStatus", global::System.Data.SqlDbType.VarChar, 50, global::System.Data.ParameterDirection.Input, 0, 0, "ProjectStatus", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[5] = new global::System.Data.SqlClient.SqlCommand();
            this._commandCollection[5].Connection = this.Connection;
            this._commandCollection[5].CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, Proje" +
                "ctCustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActu" +
                "lDate, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost," +
                " ProjectTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, P" +
                "rojectSupervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, Project" +
                "InvDate, ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPerson" +
                "s, ProjectBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, Proj" +
                "ectCustom2, ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateMo" +
                "dified, ProjectWIPCategory FROM ProjectHead WHERE (ProjectCustomer LIKE \'%\' + @Pro" +
                "jectCustomer + \'%\')";
            this._commandCollection[5].CommandType = global::System.Data.CommandType.Text;
            this._commandCollection[5].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjectCustomer", global::System.Data.SqlDbType.VarChar, 250, global::System.Data.ParameterDirection.Input, 0, 0, "ProjectCustomer", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[6] = new global::System.Data.SqlClient.SqlCommand();
            this._commandCollection[6].Connection = this.Connection;
            this._commandCollection[6].CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, Proje" +
                "ctCustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActu" +
                "lDate, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost," +
                " ProjectTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, P" +
                "rojectSupervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, Project" +
                "InvDate, ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPerson" +
                "s, ProjectBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, Proj" +
                "ectCustom2, ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateMo" +
                "dified, ProjectWIPCategory FROM ProjectHead WHERE (ProjectCustomerMobile LIKE \'%\' " +
                "+ @ProjectCustomerMobile + \'%\')";
            this._commandCollection[6].CommandType = global::System.Data.CommandType.Text;
            this._commandCollection[6].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjectCustomerMobile", global::System.Data.SqlDbType.VarChar, 50, global::System.Data.ParameterDirection.Input, 0, 0, "ProjectCustomerMobile", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[7] = new global::System.Data.SqlClient.SqlCommand();
            this._commandCollection[7].Connection = this.Connection;
            this._commandCollection[7].CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, Proje" +
                "ctCustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActu" +
                "lDate, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost," +
                " ProjectTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, P" +
                "rojectSupervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, Project" +
                "InvDate, ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPerson" +
                "s, ProjectBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, Proj" +
                "ectCustom2, ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateMo" +
                "dified, ProjectWIPCategory FROM ProjectHead WHERE (ProjectCustomerMobile LIKE \'%\' " +
                "+ @ProjectCustomerMobile + \'%\') AND (ProjBranch = @ProjBranch)";
            this._commandCollection[7].CommandType = global::System.Data.CommandType.Text;
            this._commandCollection[7].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjectCustomerMobile", global::System.Data.SqlDbType.VarChar, 50, global::System.Data.ParameterDirection.Input, 0, 0, "ProjectCustomerMobile", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[7].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjBranch", global::System.Data.SqlDbType.VarChar, 100, global::System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[8] = new global::System.Data.SqlClient.SqlCommand();
            this._commandCollection[8].Connection = this.Connection;
            this._commandCollection[8].CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, Proje" +
                "ctCustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActu" +
                "lDate, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost," +
                " ProjectTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, P" +
                "rojectSupervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, Project" +
                "InvDate, ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPerson" +
                "s, ProjectBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, Proj" +
                "ectCustom2, ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateMo" +
                "dified, ProjectWIPCategory FROM ProjectHead WHERE (ProjectCustomerMobile LIKE \'%\' " +
                "+ @ProjectCustomerMobile + \'%\') AND (ProjBranch = @ProjBranch) AND (ProjectStatus" +
                " = @ProjectStatus)";
            this._commandCollection[8].CommandType = global::System.Data.CommandType.Text;
            this._commandCollection[8].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjectCustomerMobile", global::System.Data.SqlDbType.VarChar, 50, global::System.Data.ParameterDirection.Input, 0, 0, "ProjectCustomerMobile", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[8].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjBranch", global::System.Data.SqlDbType.VarChar, 100, global::System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[8].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjectStatus", global::System.Data.SqlDbType.VarChar, 50, global::System.Data.ParameterDirection.Input, 0, 0, "ProjectStatus", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[9] = new global::System.Data.SqlClient.SqlCommand();
            this._commandCollection[9].Connection = this.Connection;
            this._commandCollection[9].CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, Proje" +
                "ctCustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActu" +
                "lDate, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost," +
                " ProjectTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, P" +
                "rojectSupervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, Project" +
                "InvDate, ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPerson" +
                "s, ProjectBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, Proj" +
                "ectCustom2, ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateMo" +
                "dified, ProjectWIPCategory FROM ProjectHead WHERE (ProjectCustomer LIKE \'%\' + @Pro" +
                "jectCustomer + \'%\') AND (ProjBranch = @ProjBranch)";
            this._commandCollection[9].CommandType = global::System.Data.CommandType.Text;
            this._commandCollection[9].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjectCustomer", global::System.Data.SqlDbType.VarChar, 250, global::System.Data.ParameterDirection.Input, 0, 0, "ProjectCustomer", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[9].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjBranch", global::System.Data.SqlDbType.VarChar, 100, global::System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[10] = new global::System.Data.SqlClient.SqlCommand();
            this._commandCollection[10].Connection = this.Connection;
            this._commandCollection[10].CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, Proje" +
                "ctCustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActu" +
                "lDate, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost," +
                " ProjectTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, P" +
                "rojectSupervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, Project" +
                "InvDate, ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPerson" +
                "s, ProjectBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, Proj" +
                "ectCustom2, ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateMo" +
                "dified, ProjectWIPCategory FROM ProjectHead WHERE (ProjectCustomer LIKE \'%\' + @Pro" +
                "jectCustomer + \'%\') AND (ProjBranch = @ProjBranch) AND (ProjectStatus = @ProjectS" +
                "tatus)";
            this._commandCollection[10].CommandType = global::System.Data.CommandType.Text;
            this._commandCollection[10].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjectCustomer", global::System.Data.SqlDbType.VarChar, 250, global::System.Data.ParameterDirection.Input, 0, 0, "ProjectCustomer", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[10].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjBranch", global::System.Data.SqlDbType.VarChar, 100, global::System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[10].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjectStatus", global::System.Data.SqlDbType.VarChar, 50, global::System.Data.ParameterDirection.Input, 0, 0, "ProjectStatus", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[11] = new global::System.Data.SqlClient.SqlCommand();
            this._commandCollection[11].Connection = this.Connection;
            this._commandCollection[11].CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, Proje" +
                "ctCustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActu" +
                "lDate, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost," +
                " ProjectTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, P" +
                "rojectSupervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, Project" +
                "InvDate, ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPerson" +
                "s, ProjectBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, Proj" +
                "ectCustom2, ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateMo" +
                "dified, ProjectWIPCategory FROM ProjectHead WHERE (ProjectDescription LIKE \'%\' + @" +
                "ProjectDescription + \'%\')";
            this._commandCollection[11].CommandType = global::System.Data.CommandType.Text;
            this._commandCollection[11].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjectDescription", global::System.Data.SqlDbType.VarChar, 250, global::System.Data.ParameterDirection.Input, 0, 0, "ProjectDescription", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[12] = new global::System.Data.SqlClient.SqlCommand();
            this._commandCollection[12].Connection = this.Connection;
            this._commandCollection[12].CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, Proje" +
                "ctCustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActu" +
                "lDate, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost," +
                " ProjectTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, P" +
                "rojectSupervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, Project" +
                "InvDate, ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPerson" +
                "s, ProjectBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, Proj" +
                "ectCustom2, ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateMo" +
                "dified, ProjectWIPCategory FROM ProjectHead WHERE (ProjectDescription LIKE \'%\' + @" +
                "ProjectDescription + \'%\') AND (ProjBranch = @ProjBranch)";
            this._commandCollection[12].CommandType = global::System.Data.CommandType.Text;
            this._commandCollection[12].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjectDescription", global::System.Data.SqlDbType.VarChar, 250, global::System.Data.ParameterDirection.Input, 0, 0, "ProjectDescription", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[12].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjBranch", global::System.Data.SqlDbType.VarChar, 100, global::System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[13] = new global::System.Data.SqlClient.SqlCommand();
            this._commandCollection[13].Connection = this.Connection;
            this._commandCollection[13].CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, Proje" +
                "ctCustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActu" +
                "lDate, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost," +
                " ProjectTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, P" +
                "rojectSupervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, Project" +
                "InvDate, ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPerson" +
                "s, ProjectBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, Proj" +
                "ectCustom2, ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateMo" +
                "dified, ProjectWIPCategory FROM ProjectHead WHERE (ProjectDescription LIKE \'%\' + @" +
                "ProjectDescription + \'%\') AND (ProjBranch = @ProjBranch) AND (ProjectStatus = @Proje" +
                "ctStatus)";
            this._commandCollection[13].CommandType = global::System.Data.CommandType.Text;
            this._commandCollection[13].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjectDescription", global::System.Data.SqlDbType.VarChar, 250, global::System.Data.ParameterDirection.Input, 0, 0, "ProjectDescription", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[13].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjBranch", global::System.Data.SqlDbType.VarChar, 100, global::System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[13].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjectStatus", global::System.Data.SqlDbType.VarChar, 50, global::System.Data.ParameterDirection.Input, 0, 0, "ProjectStatus", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[14] = new global::System.Data.SqlClient.SqlCommand();
            this._commandCollection[14].Connection = this.Connection;
            this._commandCollection[14].CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, Proje" +
                "ctCustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActu" +
                "lDate, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost," +
                " ProjectTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, P" +
                "rojectSupervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, Project" +
                "InvDate, ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPerson" +
                "s, ProjectBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, Proj" +
                "ectCustom2, ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateMo" +
                "dified, ProjectWIPCategory FROM ProjectHead WHERE (ProjectReference LIKE \'%\' + @Pr" +
                "ojectReference + \'%\')";
            this._commandCollection[14].CommandType = global::System.Data.CommandType.Text;
            this._commandCollection[14].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjectReference", global::System.Data.SqlDbType.VarChar, 2147483647, global::System.Data.ParameterDirection.Input, 0, 0, "ProjectReference", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[15] = new global::System.Data.SqlClient.SqlCommand();
            this._commandCollection[15].Connection = this.Connection;
            this._commandCollection[15].CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, Proje" +
                "ctCustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActu" +
                "lDate, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost," +
                " ProjectTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, P" +
                "rojectSupervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, Project" +
                "InvDate, ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPerson" +
                "s, ProjectBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, Proj" +
                "ectCustom2, ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateMo" +
                "dified, ProjectWIPCategory FROM ProjectHead WHERE (ProjectReference LIKE \'%\' + @Pr" +
                "ojectReference + \'%\') AND (ProjBranch = @ProjBranch)";
            this._commandCollection[15].CommandType = global::System.Data.CommandType.Text;
            this._commandCollection[15].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjectReference", global::System.Data.SqlDbType.VarChar, 2147483647, global::System.Data.ParameterDirection.Input, 0, 0, "ProjectReference", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[15].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjBranch", global::System.Data.SqlDbType.VarChar, 100, global::System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[16] = new global::System.Data.SqlClient.SqlCommand();
            this._commandCollection[16].Connection = this.Connection;
            this._commandCollection[16].CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, Proje" +
                "ctCustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActu" +
                "lDate, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost," +
                " ProjectTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, P" +
                "rojectSupervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, Project" +
                "InvDate, ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPerson" +
                "s, ProjectBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, Proj" +
                "ectCustom2, ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateMo" +
                "dified, ProjectWIPCategory FROM ProjectHead WHERE (ProjectReference LIKE \'%\' + @Pr" +
                "ojectReference + \'%\') AND (ProjBranch = @ProjBranch) AND (ProjectStatus = @Project" +
                "Status)";
            this._commandCollection[16].CommandType = global::System.Data.CommandType.Text;
            this._commandCollection[16].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjectReference", global::System.Data.SqlDbType.VarChar, 2147483647, global::System.Data.ParameterDirection.Input, 0, 0, "ProjectReference", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[16].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjBranch", global::System.Data.SqlDbType.VarChar, 100, global::System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[16].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjectStatus", global::System.Data.SqlDbType.VarChar, 50, global::System.Data.ParameterDirection.Input, 0, 0, "ProjectStatus", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[17] = new global::System.Data.SqlClient.SqlCommand();
            this._commandCollection[17].Connection = this.Connection;
            this._commandCollection[17].CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, Proje" +
                "ctCustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActu" +
                "lDate, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost," +
                " ProjectTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, P" +
                "rojectSupervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, Project" +
                "InvDate, ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPerson" +
                "s, ProjectBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, Proj" +
                "ectCustom2, ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateMo" +
                "dified, ProjectWIPCategory FROM ProjectHead WHERE (ProjectRefNo LIKE \'%\' + @Projec" +
                "tRefNo + \'%\')";
            this._commandCollection[17].CommandType = global::System.Data.CommandType.Text;
            this._commandCollection[17].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjectRefNo", global::System.Data.SqlDbType.VarChar, 50, global::System.Data.ParameterDirection.Input, 0, 0, "ProjectRefNo", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[18] = new global::System.Data.SqlClient.SqlCommand();
            this._commandCollection[18].Connection = this.Connection;
            this._commandCollection[18].CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, Proje" +
                "ctCustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActu" +
                "lDate, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost," +
                " ProjectTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, P" +
                "rojectSupervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, Project" +
                "InvDate, ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPerson" +
                "s, ProjectBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, Proj" +
                "ectCustom2, ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateMo" +
                "dified, ProjectWIPCategory FROM ProjectHead WHERE (ProjectRefNo LIKE \'%\' + @Projec" +
                "tRefNo + \'%\') AND (ProjBranch = @ProjBranch)";
            this._commandCollection[18].CommandType = global::System.Data.CommandType.Text;
            this._commandCollection[18].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjectRefNo", global::System.Data.SqlDbType.VarChar, 50, global::System.Data.ParameterDirection.Input, 0, 0, "ProjectRefNo", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[18].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjBranch", global::System.Data.SqlDbType.VarChar, 100, global::System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[19] = new global::System.Data.SqlClient.SqlCommand();
            this._commandCollection[19].Connection = this.Connection;
            this._commandCollection[19].CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, Proje" +
                "ctCustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActu" +
                "lDate, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost," +
                " ProjectTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, P" +
                "rojectSupervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, Project" +
                "InvDate, ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPerson" +
                "s, ProjectBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, Proj" +
                "ectCustom2, ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateMo" +
                "dified, ProjectWIPCategory FROM ProjectHead WHERE (ProjectRefNo LIKE \'%\' + @Projec" +
                "tRefNo + \'%\') AND (ProjBranch = @ProjBranch) AND (ProjectStatus = @ProjectStatus)";
            this._commandCollection[19].CommandType = global::System.Data.CommandType.Text;
            this._commandCollection[19].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjectRefNo", global::System.Data.SqlDbType.VarChar, 50, global::System.Data.ParameterDirection.Input, 0, 0, "ProjectRefNo", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[19].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjBranch", global::System.Data.SqlDbType.VarChar, 100, global::System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[19].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjectStatus", global::System.Data.SqlDbType.VarChar, 50, global::System.Data.ParameterDirection.Input, 0, 0, "ProjectStatus", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[20] = new global::System.Data.SqlClient.SqlCommand();
            this._commandCollection[20].Connection = this.Connection;
            this._commandCollection[20].CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, Proje" +
                "ctCustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActu" +
                "lDate, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost," +
                " ProjectTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, P" +
                "rojectSupervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, Project" +
                "InvDate, ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPerson" +
                "s, ProjectBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, Proj" +
                "ectCustom2, ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateMo" +
                "dified, ProjectWIPCategory FROM ProjectHead WHERE (ProjectStatus = @ProjectStatus" +
                ")";
            this._commandCollection[20].CommandType = global::System.Data.CommandType.Text;
            this._commandCollection[20].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjectStatus", global::System.Data.SqlDbType.VarChar, 50, global::System.Data.ParameterDirection.Input, 0, 0, "ProjectStatus", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[21] = new global::System.Data.SqlClient.SqlCommand();
            this._commandCollection[21].Connection = this.Connection;
            this._commandCollection[21].CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, Proje" +
                "ctCustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActu" +
                "lDate, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost," +
                " ProjectTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, P" +
                "rojectSupervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, Project" +
                "InvDate, ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPerson" +
                "s, ProjectBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, Proj" +
                "ectCustom2, ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateMo" +
                "dified, ProjectWIPCategory FROM ProjectHead WHERE (ProjectSupervaisor LIKE \'%\' + @" +
                "ProjectSupervaisor + \'%\')";
            this._commandCollection[21].CommandType = global::System.Data.CommandType.Text;
            this._commandCollection[21].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjectSupervaisor", global::System.Data.SqlDbType.VarChar, 250, global::System.Data.ParameterDirection.Input, 0, 0, "ProjectSupervaisor", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[22] = new global::System.Data.SqlClient.SqlCommand();
            this._commandCollection[22].Connection = this.Connection;
            this._commandCollection[22].CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, Proje" +
                "ctCustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActu" +
                "lDate, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost," +
                " ProjectTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, P" +
                "rojectSupervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, Project" +
                "InvDate, ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPerson" +
                "s, ProjectBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, Proj" +
                "ectCustom2, ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateMo" +
                "dified, ProjectWIPCategory FROM ProjectHead WHERE (ProjectSupervaisor LIKE \'%\' + @" +
                "ProjectSupervaisor + \'%\') AND (ProjBranch = @ProjBranch)";
            this._commandCollection[22].CommandType = global::System.Data.CommandType.Text;
            this._commandCollection[22].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjectSupervaisor", global::System.Data.SqlDbType.VarChar, 250, global::System.Data.ParameterDirection.Input, 0, 0, "ProjectSupervaisor", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[22].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjBranch", global::System.Data.SqlDbType.VarChar, 100, global::System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[23] = new global::System.Data.SqlClient.SqlCommand();
            this._commandCollection[23].Connection = this.Connection;
            this._commandCollection[23].CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, Proje" +
                "ctCustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActu" +
                "lDate, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost," +
                " ProjectTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, P" +
                "rojectSupervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, Project" +
                "InvDate, ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPerson" +
                "s, ProjectBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, Proj" +
                "ectCustom2, ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateMo" +
                "dified, ProjectWIPCategory FROM ProjectHead WHERE (ProjectSupervaisor LIKE \'%\' + @" +
                "ProjectSupervaisor + \'%\') AND (ProjBranch = @ProjBranch) AND (ProjectStatus = @Proje" +
                "ctStatus)";
            this._commandCollection[23].CommandType = global::System.Data.CommandType.Text;
            this._commandCollection[23].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjectSupervaisor", global::System.Data.SqlDbType.VarChar, 250, global::System.Data.ParameterDirection.Input, 0, 0, "ProjectSupervaisor", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[23].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjBranch", global::System.Data.SqlDbType.VarChar, 100, global::System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[23].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjectStatus", global::System.Data.SqlDbType.VarChar, 50, global::System.Data.ParameterDirection.Input, 0, 0, "ProjectStatus", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[24] = new global::System.Data.SqlClient.SqlCommand();
            this._commandCollection[24].Connection = this.Connection;
            this._commandCollection[24].CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, Proje" +
                "ctCustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActu" +
                "lDate, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost," +
                " ProjectTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, P" +
                "rojectSupervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, Project" +
                "InvDate, ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPerson" +
                "s, ProjectBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, Proj" +
                "ectCustom2, ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateMo" +
                "dified, ProjectWIPCategory FROM ProjectHead WHERE (ProjVcNo LIKE \'%\' + CAST(@ProjVcNo AS varchar(11)) +" +
                " \'%\')";
            this._commandCollection[24].CommandType = global::System.Data.CommandType.Text;
            this._commandCollection[24].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjVcNo", global::System.Data.SqlDbType.Int, 4, global::System.Data.ParameterDirection.Input, 0, 0, "ProjVcNo", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[25] = new global::System.Data.SqlClient.SqlCommand();
            this._commandCollection[25].Connection = this.Connection;
            this._commandCollection[25].CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, Proje" +
                "ctCustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActu" +
                "lDate, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost," +
                " ProjectTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, P" +
                "rojectSupervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, Project" +
                "InvDate, ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPerson" +
                "s, ProjectBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, Proj" +
                "ectCustom2, ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateMo" +
                "dified, ProjectWIPCategory FROM ProjectHead WHERE (ProjVcNo = @ProjVcNo)";
            this._commandCollection[25].CommandType = global::System.Data.CommandType.Text;
            this._commandCollection[25].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjVcNo", global::System.Data.SqlDbType.Int, 4, global::System.Data.ParameterDirection.Input, 0, 0, "ProjVcNo", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[26] = new global::System.Data.SqlClient.SqlCommand();
            this._commandCollection[26].Connection = this.Connection;
            this._commandCollection[26].CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, Proje" +
                "ctCustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActu" +
                "lDate, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost," +
                " ProjectTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, P" +
                "rojectSupervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, Project" +
                "InvDate, ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPerson" +
                "s, ProjectBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, Proj" +
                "ectCustom2, ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateMo" +
                "dified, ProjectWIPCategory FROM ProjectHead WHERE (ProjVcNo = @ProjVcNo) AND (Pro" +
                "jBranch = @ProjBranch)";
            this._commandCollection[26].CommandType = global::System.Data.CommandType.Text;
            this._commandCollection[26].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjVcNo", global::System.Data.SqlDbType.Int, 4, global::System.Data.ParameterDirection.Input, 0, 0, "ProjVcNo", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[26].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjBranch", global::System.Data.SqlDbType.VarChar, 100, global::System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[27] = new global::System.Data.SqlClient.SqlCommand();
            this._commandCollection[27].Connection = this.Connection;
            this._commandCollection[27].CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, Proje" +
                "ctCustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActu" +
                "lDate, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost," +
                " ProjectTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, P" +
                "rojectSupervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, Project" +
                "InvDate, ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPerson" +
                "s, ProjectBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, Proj" +
                "ectCustom2, ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateMo" +
                "dified, ProjectWIPCategory FROM ProjectHead WHERE (ProjVcNo = @ProjVcNo) AND (Pro" +
                "jBranch = @ProjBranch)";
            this._commandCollection[27].CommandType = global::System.Data.CommandType.Text;
            this._commandCollection[27].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjVcNo", global::System.Data.SqlDbType.Int, 4, global::System.Data.ParameterDirection.Input, 0, 0, "ProjVcNo", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[27].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjBranch", global::System.Data.SqlDbType.VarChar, 100, global::System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[28] = new global::System.Data.SqlClient.SqlCommand();
            this._commandCollection[28].Connection = this.Connection;
            this._commandCollection[28].CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, Proje" +
                "ctCustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActu" +
                "lDate, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost," +
                " ProjectTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, P" +
                "rojectSupervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, Project" +
                "InvDate, ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPerson" +
                "s, ProjectBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, Proj" +
                "ectCustom2, ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateMo" +
                "dified, ProjectWIPCategory FROM ProjectHead WHERE (ProjVcNo = @ProjVcNo) AND (Pro" +
                "jBranch = @ProjBranch) AND (ProjectStatus = @ProjectStatus)";
            this._commandCollection[28].CommandType = global::System.Data.CommandType.Text;
            this._commandCollection[28].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjVcNo", global::System.Data.SqlDbType.Int, 4, global::System.Data.ParameterDirection.Input, 0, 0, "ProjVcNo", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[28].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjBranch", global::System.Data.SqlDbType.VarChar, 100, global::System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[28].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjectStatus", global::System.Data.SqlDbType.VarChar, 50, global::System.Data.ParameterDirection.Input, 0, 0, "ProjectStatus", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[29] = new global::System.Data.SqlClient.SqlCommand();
            this._commandCollection[29].Connection = this.Connection;
            this._commandCollection[29].CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, Proje" +
                "ctCustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActu" +
                "lDate, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost," +
                " ProjectTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, P" +
                "rojectSupervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, Project" +
                "InvDate, ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPerson" +
                "s, ProjectBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, Proj" +
                "ectCustom2, ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateMo" +
                "dified, ProjectWIPCategory FROM ProjectHead WHERE (ProjectStatus = @ProjectStatus" +
                ") AND (ProjBranch = @ProjBranch)";
            this._commandCollection[29].CommandType = global::System.Data.CommandType.Text;
            this._commandCollection[29].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjectStatus", global::System.Data.SqlDbType.VarChar, 50, global::System.Data.ParameterDirection.Input, 0, 0, "ProjectStatus", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[29].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjBranch", global::System.Data.SqlDbType.VarChar, 100, global::System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[30] = new global::System.Data.SqlClient.SqlCommand();
            this._commandCollection[30].Connection = this.Connection;
            this._commandCollection[30].CommandText = @"SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, ProjectCustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActulDate, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost, ProjectTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, ProjectSupervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, ProjectInvDate, ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPersons, ProjectBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, ProjectCustom2, ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateModified, ProjectWIPCategory FROM ProjectHead
WHERE (ProjectStatus = @ProjectStatus) AND (ProjBranch = @ProjBranch) AND (ProjectWIPCategory = @ProjectWIPCategory)";
            this._commandCollection[30].CommandType = global::System.Data.CommandType.Text;
            this._commandCollection[30].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjectStatus", global::System.Data.SqlDbType.VarChar, 50, global::System.Data.ParameterDirection.Input, 0, 0, "ProjectStatus", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[30].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjBranch", global::System.Data.SqlDbType.VarChar, 100, global::System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[30].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjectWIPCategory", global::System.Data.SqlDbType.VarChar, 100, global::System.Data.ParameterDirection.Input, 0, 0, "ProjectWIPCategory", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[31] = new global::System.Data.SqlClient.SqlCommand();
            this._commandCollection[31].Connection = this.Connection;
            this._commandCollection[31].CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, Proje" +
                "ctCustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActu" +
                "lDate, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost," +
                " ProjectTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, P" +
                "rojectSupervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, Project" +
                "InvDate, ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPerson" +
                "s, ProjectBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, Proj" +
                "ectCustom2, ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateMo" +
                "dified, ProjectWIPCategory FROM ProjectHead WHERE (ProjectStatus <> @ProjectStatus" +
                ") AND (ProjBranch = @ProjBranch)";
            this._commandCollection[31].CommandType = global::System.Data.CommandType.Text;
            this._commandCollection[31].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjectStatus", global::System.Data.SqlDbType.VarChar, 50, global::System.Data.ParameterDirection.Input, 0, 0, "ProjectStatus", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[31].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjBranch", global::System.Data.SqlDbType.VarChar, 100, global::System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[32] = new global::System.Data.SqlClient.SqlCommand();
            this._commandCollection[32].Connection = this.Connection;
            this._commandCollection[32].CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, Proje" +
                "ctCustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActu" +
                "lDate, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost," +
                " ProjectTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, P" +
                "rojectSupervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, Project" +
                "InvDate, ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPerson" +
                "s, ProjectBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, Proj" +
                "ectCustom2, ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateMo" +
                "dified, ProjectWIPCategory FROM ProjectHead WHERE (ProjVcNo = @ProjVcNo) AND (Pro" +
                "jBranch = @ProjBranch)";
            this._commandCollection[32].CommandType = global::System.Data.CommandType.Text;
            this._commandCollection[32].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjVcNo", global::System.Data.SqlDbType.Int, 4, global::System.Data.ParameterDirection.Input, 0, 0, "ProjVcNo", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
            this._commandCollection[32].Parameters.Add(new global::System.Data.SqlClient.SqlParameter("@ProjBranch", global::System.Data.SqlDbType.VarChar, 100, global::System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", global::System.Data.DataRowVersion.Current, false, null, "", "", ""));
        }
    }
}

#pragma warning restore 1591
