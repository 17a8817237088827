using System;
using System.Data;
using System.Data.Common;
using System.Data.SqlClient;
using System.Linq;

namespace DordaFen.DordaFenDBDataSetTableAdapters
{
    public partial class ProjectHeadTableAdapter : System.ComponentModel.Component
    {
        [System.Diagnostics.DebuggerNonUserCode]
        [System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        private void InitAdapter()
        {
            _adapter = new SqlDataAdapter();

            string[] mappedColumns = new string[] {
                "JobID", "ProjectDescription", "ProjectCustomer", "ProjectCustomerAddress", "ProjectCustomerMobile",
                "ProjectLocation", "ProjectStartDate", "ProjectEndDate", "ProjectActulDate", "ProjectStatus",
                "ProjectEstimatedAmount", "ProjectActualAmount", "ProjectCost", "ProjectTaxClass", "ProjectTaxPer",
                "ProjectCollectedAmount", "ProjectBalanceAmount", "ProjectSupervaisor", "ProjectReference", "ProjectDetails",
                "ProjectFinishedInv", "ProjectInvDate", "ProjectProfit", "FinishedPer", "ProjBranch",
                "ProjVcNo", "ProjectAssignedPersons", "ProjectCashINVAmt", "ProjectBankINVAmt", "ProjectReceiptAmt",
                "ProjectCustom1", "ProjectCustom2", "ProjectCustom3", "ProjectCustom4", "ProjectCustom5",
                "ProjectRefNo", "DateModified", "ProjectWIPCategory" };

            DataTableMapping tableMapping = new DataTableMapping();
            tableMapping.SourceTable = "Table";
            tableMapping.DataSetTable = "ProjectHead";
            foreach (string column in mappedColumns)
            {
                tableMapping.ColumnMappings.Add(column, column);
            }
            _adapter.TableMappings.Add(tableMapping);

            // Columns written by INSERT and UPDATE, in command order.
            var writeColumns = new[] {
                new { Name = "ProjectDescription", Type = SqlDbType.VarChar },
                new { Name = "ProjectCustomer", Type = SqlDbType.VarChar },
                new { Name = "ProjectCustomerAddress", Type = SqlDbType.VarChar },
                new { Name = "ProjectCustomerMobile", Type = SqlDbType.VarChar },
                new { Name = "ProjectLocation", Type = SqlDbType.VarChar },
                new { Name = "ProjectStartDate", Type = SqlDbType.Date },
                new { Name = "ProjectEndDate", Type = SqlDbType.Date },
                new { Name = "ProjectActulDate", Type = SqlDbType.Date },
                new { Name = "ProjectStatus", Type = SqlDbType.VarChar },
                new { Name = "ProjectEstimatedAmount", Type = SqlDbType.Money },
                new { Name = "ProjectActualAmount", Type = SqlDbType.Money },
                new { Name = "ProjectCost", Type = SqlDbType.Money },
                new { Name = "ProjectTaxClass", Type = SqlDbType.VarChar },
                new { Name = "ProjectTaxPer", Type = SqlDbType.Money },
                new { Name = "ProjectCollectedAmount", Type = SqlDbType.Money },
                new { Name = "ProjectBalanceAmount", Type = SqlDbType.Money },
                new { Name = "ProjectSupervaisor", Type = SqlDbType.VarChar },
                new { Name = "ProjectReference", Type = SqlDbType.VarChar },
                new { Name = "ProjectDetails", Type = SqlDbType.VarChar },
                new { Name = "ProjectFinishedInv", Type = SqlDbType.VarChar },
                new { Name = "ProjectInvDate", Type = SqlDbType.Date },
                new { Name = "ProjectProfit", Type = SqlDbType.Money },
                new { Name = "FinishedPer", Type = SqlDbType.VarChar },
                new { Name = "ProjBranch", Type = SqlDbType.VarChar },
                new { Name = "ProjVcNo", Type = SqlDbType.Int },
                new { Name = "ProjectAssignedPersons", Type = SqlDbType.VarChar },
                new { Name = "ProjectBankINVAmt", Type = SqlDbType.Money },
                new { Name = "ProjectCashINVAmt", Type = SqlDbType.Money },
                new { Name = "ProjectReceiptAmt", Type = SqlDbType.Money },
                new { Name = "ProjectCustom1", Type = SqlDbType.VarChar },
                new { Name = "ProjectCustom2", Type = SqlDbType.VarChar },
                new { Name = "ProjectCustom3", Type = SqlDbType.VarChar },
                new { Name = "ProjectCustom4", Type = SqlDbType.VarChar },
                new { Name = "ProjectCustom5", Type = SqlDbType.VarChar },
                new { Name = "ProjectRefNo", Type = SqlDbType.VarChar },
                new { Name = "DateModified", Type = SqlDbType.VarChar },
                new { Name = "ProjectWIPCategory", Type = SqlDbType.VarChar } };

            // Columns compared against their original values by UPDATE and DELETE.
            var checkedColumns = new[] {
                new { Name = "ProjectDescription", Type = SqlDbType.VarChar },
                new { Name = "ProjectCustomer", Type = SqlDbType.VarChar },
                new { Name = "ProjectCustomerMobile", Type = SqlDbType.VarChar },
                new { Name = "ProjectStartDate", Type = SqlDbType.Date },
                new { Name = "ProjectEndDate", Type = SqlDbType.Date },
                new { Name = "ProjectActulDate", Type = SqlDbType.Date },
                new { Name = "ProjectStatus", Type = SqlDbType.VarChar },
                new { Name = "ProjectEstimatedAmount", Type = SqlDbType.Money },
                new { Name = "ProjectActualAmount", Type = SqlDbType.Money },
                new { Name = "ProjectCost", Type = SqlDbType.Money },
                new { Name = "ProjectTaxClass", Type = SqlDbType.VarChar },
                new { Name = "ProjectTaxPer", Type = SqlDbType.Money },
                new { Name = "ProjectCollectedAmount", Type = SqlDbType.Money },
                new { Name = "ProjectBalanceAmount", Type = SqlDbType.Money },
                new { Name = "ProjectSupervaisor", Type = SqlDbType.VarChar },
                new { Name = "ProjectFinishedInv", Type = SqlDbType.VarChar },
                new { Name = "ProjectInvDate", Type = SqlDbType.Date },
                new { Name = "ProjectProfit", Type = SqlDbType.Money },
                new { Name = "FinishedPer", Type = SqlDbType.VarChar },
                new { Name = "ProjBranch", Type = SqlDbType.VarChar },
                new { Name = "ProjVcNo", Type = SqlDbType.Int },
                new { Name = "ProjectBankINVAmt", Type = SqlDbType.Money },
                new { Name = "ProjectCashINVAmt", Type = SqlDbType.Money },
                new { Name = "ProjectReceiptAmt", Type = SqlDbType.Money },
                new { Name = "ProjectCustom1", Type = SqlDbType.VarChar },
                new { Name = "ProjectCustom2", Type = SqlDbType.VarChar },
                new { Name = "ProjectCustom3", Type = SqlDbType.VarChar },
                new { Name = "ProjectCustom4", Type = SqlDbType.VarChar },
                new { Name = "ProjectCustom5", Type = SqlDbType.VarChar },
                new { Name = "ProjectRefNo", Type = SqlDbType.VarChar },
                new { Name = "DateModified", Type = SqlDbType.VarChar },
                new { Name = "ProjectWIPCategory", Type = SqlDbType.VarChar } };

            Func<string, SqlDbType, int, string, DataRowVersion, bool, SqlParameter> parameter =
                (name, type, size, sourceColumn, version, nullMapping) =>
                    new SqlParameter(name, type, size, ParameterDirection.Input, 0, 0, sourceColumn, version, nullMapping, null, "", "", "");

            Action<SqlParameterCollection> addCurrentValues = parameters =>
            {
                foreach (var column in writeColumns)
                {
                    parameters.Add(parameter("@" + column.Name, column.Type, 0, column.Name, DataRowVersion.Current, false));
                }
            };

            Action<SqlParameterCollection> addOriginalValues = parameters =>
            {
                parameters.Add(parameter("@Original_JobID", SqlDbType.Int, 0, "JobID", DataRowVersion.Original, false));
                foreach (var column in checkedColumns)
                {
                    parameters.Add(parameter("@IsNull_" + column.Name, SqlDbType.Int, 0, column.Name, DataRowVersion.Original, true));
                    parameters.Add(parameter("@Original_" + column.Name, column.Type, 0, column.Name, DataRowVersion.Original, false));
                }
            };

            string whereOriginal = "(([JobID] = @Original_JobID)"
                + string.Concat(checkedColumns.Select(c => " AND ((@IsNull_" + c.Name + " = 1 AND [" + c.Name + "] IS NULL) OR ([" + c.Name + "] = @Original_" + c.Name + "))"))
                + ")";
            string selectBack = "SELECT JobID, " + string.Join(", ", writeColumns.Select(c => c.Name)) + " FROM ProjectHead WHERE ";

            _adapter.DeleteCommand = new SqlCommand();
            _adapter.DeleteCommand.Connection = Connection;
            _adapter.DeleteCommand.CommandText = "DELETE FROM [ProjectHead] WHERE " + whereOriginal;
            _adapter.DeleteCommand.CommandType = CommandType.Text;
            addOriginalValues(_adapter.DeleteCommand.Parameters);

            _adapter.InsertCommand = new SqlCommand();
            _adapter.InsertCommand.Connection = Connection;
            _adapter.InsertCommand.CommandText = "INSERT INTO [ProjectHead] ("
                + string.Join(", ", writeColumns.Select(c => "[" + c.Name + "]"))
                + ") VALUES ("
                + string.Join(", ", writeColumns.Select(c => "@" + c.Name))
                + ");\r\n"
                + selectBack + "(JobID = SCOPE_IDENTITY())";
            _adapter.InsertCommand.CommandType = CommandType.Text;
            addCurrentValues(_adapter.InsertCommand.Parameters);

            _adapter.UpdateCommand = new SqlCommand();
            _adapter.UpdateCommand.Connection = Connection;
            _adapter.UpdateCommand.CommandText = "UPDATE [ProjectHead] SET "
                + string.Join(", ", writeColumns.Select(c => "[" + c.Name + "] = @" + c.Name))
                + " WHERE " + whereOriginal + ";\r\n"
                + selectBack + "(JobID = @JobID)";
            _adapter.UpdateCommand.CommandType = CommandType.Text;
            addCurrentValues(_adapter.UpdateCommand.Parameters);
            addOriginalValues(_adapter.UpdateCommand.Parameters);
            _adapter.UpdateCommand.Parameters.Add(parameter("@JobID", SqlDbType.Int, 4, "JobID", DataRowVersion.Current, false));
        }
    }
}
