Namespace DordaFenDBDataSetTableAdapters
    
    Partial Public Class ProjectHeadTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(32) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, ProjectC"& _ 
                "ustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActulDat"& _ 
                "e, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost, Proje"& _ 
                "ctTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, ProjectS"& _ 
                "upervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, ProjectInvDate,"& _ 
                " ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPersons, Projec"& _ 
                "tBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, ProjectCustom2"& _ 
                ", ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateModified, Pro"& _ 
                "jectWIPCategory FROM ProjectHead"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, ProjectC"& _ 
                "ustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActulDat"& _ 
                "e, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost, Proje"& _ 
                "ctTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, ProjectS"& _ 
                "upervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, ProjectInvDate,"& _ 
                " ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPersons, Projec"& _ 
                "tBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, ProjectCustom2"& _ 
                ", ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateModified, Pro"& _ 
                "jectWIPCategory FROM ProjectHead WHERE (ProjBranch = @ProjBranch)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjBranch", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, ProjectC"& _ 
                "ustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActulDat"& _ 
                "e, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost, Proje"& _ 
                "ctTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, ProjectS"& _ 
                "upervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, ProjectInvDate,"& _ 
                " ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPersons, Projec"& _ 
                "tBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, ProjectCustom2"& _ 
                ", ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateModified, Pro"& _ 
                "jectWIPCategory FROM ProjectHead WHERE (ProjectAssignedPersons LIKE '%' + @Projec"& _ 
                "tAssignedPersons + '%')"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectAssignedPersons", Global.System.Data.SqlDbType.VarChar, 2147483647, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectAssignedPersons", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, ProjectC"& _ 
                "ustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActulDat"& _ 
                "e, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost, Proje"& _ 
                "ctTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, ProjectS"& _ 
                "upervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, ProjectInvDate,"& _ 
                " ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPersons, Projec"& _ 
                "tBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, ProjectCustom2"& _ 
                ", ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateModified, Pro"& _ 
                "jectWIPCategory FROM ProjectHead WHERE (ProjectAssignedPersons LIKE '%' + @Projec"& _ 
                "tAssignedPersons + '%') AND (ProjBranch = @ProjBranch)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectAssignedPersons", Global.System.Data.SqlDbType.VarChar, 2147483647, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectAssignedPersons", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjBranch", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, ProjectC"& _ 
                "ustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActulDat"& _ 
                "e, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost, Proje"& _ 
                "ctTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, ProjectS"& _ 
                "upervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, ProjectInvDate,"& _ 
                " ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPersons, Projec"& _ 
                "tBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, ProjectCustom2"& _ 
                ", ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateModified, Pro"& _ 
                "jectWIPCategory FROM ProjectHead WHERE (ProjectAssignedPersons LIKE '%' + @Projec"& _ 
                "tAssignedPersons + '%') AND (ProjBranch = @ProjBranch) AND (ProjectStatus = @Proj"& _ 
                "ectStatus)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectAssignedPersons", Global.System.Data.SqlDbType.VarChar, 2147483647, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectAssignedPersons", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjBranch", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectStatus", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, ProjectC"& _ 
                "ustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActulDat"& _ 
                "e, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost, Proje"& _ 
                "ctTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, ProjectS"& _ 
                "upervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, ProjectInvDate,"& _ 
                " ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPersons, Projec"& _ 
                "tBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, ProjectCustom2"& _ 
                ", ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateModified, Pro"& _ 
                "jectWIPCategory FROM ProjectHead WHERE (ProjectCustomer LIKE '%' + @ProjectCustom"& _ 
                "er + '%')"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectCustomer", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectCustomer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, ProjectC"& _ 
                "ustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActulDat"& _ 
                "e, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost, Proje"& _ 
                "ctTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, ProjectS"& _ 
                "upervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, ProjectInvDate,"& _ 
                " ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPersons, Projec"& _ 
                "tBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, ProjectCustom2"& _ 
                ", ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateModified, Pro"& _ 
                "jectWIPCategory FROM ProjectHead WHERE (ProjectCustomerMobile LIKE '%' + @Project"& _ 
                "CustomerMobile + '%')"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectCustomerMobile", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectCustomerMobile", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, ProjectC"& _ 
                "ustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActulDat"& _ 
                "e, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost, Proje"& _ 
                "ctTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, ProjectS"& _ 
                "upervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, ProjectInvDate,"& _ 
                " ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPersons, Projec"& _ 
                "tBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, ProjectCustom2"& _ 
                ", ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateModified, Pro"& _ 
                "jectWIPCategory FROM ProjectHead WHERE (ProjectCustomerMobile LIKE '%' + @Project"& _ 
                "CustomerMobile + '%') AND (ProjBranch = @ProjBranch)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectCustomerMobile", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectCustomerMobile", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjBranch", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, ProjectC"& _ 
                "ustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActulDat"& _ 
                "e, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost, Proje"& _ 
                "ctTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, ProjectS"& _ 
                "upervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, ProjectInvDate,"& _ 
                " ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPersons, Projec"& _ 
                "tBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, ProjectCustom2"& _ 
                ", ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateModified, Pro"& _ 
                "jectWIPCategory FROM ProjectHead WHERE (ProjectCustomerMobile LIKE '%' + @Project"& _ 
                "CustomerMobile + '%') AND (ProjBranch = @ProjBranch) AND (ProjectStatus = @Projec"& _ 
                "tStatus)"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectCustomerMobile", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectCustomerMobile", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjBranch", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectStatus", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, ProjectC"& _ 
                "ustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActulDat"& _ 
                "e, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost, Proje"& _ 
                "ctTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, ProjectS"& _ 
                "upervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, ProjectInvDate,"& _ 
                " ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPersons, Projec"& _ 
                "tBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, ProjectCustom2"& _ 
                ", ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateModified, Pro"& _ 
                "jectWIPCategory FROM ProjectHead WHERE (ProjectCustomer LIKE '%' + @ProjectCustom"& _ 
                "er + '%') AND (ProjBranch = @ProjBranch)"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectCustomer", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectCustomer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjBranch", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, ProjectC"& _ 
                "ustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActulDat"& _ 
                "e, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost, Proje"& _ 
                "ctTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, ProjectS"& _ 
                "upervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, ProjectInvDate,"& _ 
                " ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPersons, Projec"& _ 
                "tBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, ProjectCustom2"& _ 
                ", ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateModified, Pro"& _ 
                "jectWIPCategory FROM ProjectHead WHERE (ProjectCustomer LIKE '%' + @ProjectCustom"& _ 
                "er + '%') AND (ProjBranch = @ProjBranch) AND (ProjectStatus = @ProjectStatus)"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectCustomer", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectCustomer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjBranch", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectStatus", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(11) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, ProjectC"& _ 
                "ustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActulDat"& _ 
                "e, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost, Proje"& _ 
                "ctTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, ProjectS"& _ 
                "upervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, ProjectInvDate,"& _ 
                " ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPersons, Projec"& _ 
                "tBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, ProjectCustom2"& _ 
                ", ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateModified, Pro"& _ 
                "jectWIPCategory FROM ProjectHead WHERE (ProjectDescription LIKE '%' + @ProjectDes"& _ 
                "cription + '%')"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectDescription", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectDescription", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(12) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, ProjectC"& _ 
                "ustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActulDat"& _ 
                "e, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost, Proje"& _ 
                "ctTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, ProjectS"& _ 
                "upervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, ProjectInvDate,"& _ 
                " ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPersons, Projec"& _ 
                "tBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, ProjectCustom2"& _ 
                ", ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateModified, Pro"& _ 
                "jectWIPCategory FROM ProjectHead WHERE (ProjectDescription LIKE '%' + @ProjectDes"& _ 
                "cription + '%') AND (ProjBranch = @ProjBranch)"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectDescription", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectDescription", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjBranch", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(13) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(13).Connection = Me.Connection
            Me._commandCollection(13).CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, ProjectC"& _ 
                "ustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActulDat"& _ 
                "e, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost, Proje"& _ 
                "ctTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, ProjectS"& _ 
                "upervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, ProjectInvDate,"& _ 
                " ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPersons, Projec"& _ 
                "tBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, ProjectCustom2"& _ 
                ", ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateModified, Pro"& _ 
                "jectWIPCategory FROM ProjectHead WHERE (ProjectDescription LIKE '%' + @ProjectDes"& _ 
                "cription + '%') AND (ProjBranch = @ProjBranch) AND (ProjectStatus = @ProjectStatu"& _ 
                "s)"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectDescription", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectDescription", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjBranch", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectStatus", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(14).Connection = Me.Connection
            Me._commandCollection(14).CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, ProjectC"& _ 
                "ustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActulDat"& _ 
                "e, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost, Proje"& _ 
                "ctTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, ProjectS"& _ 
                "upervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, ProjectInvDate,"& _ 
                " ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPersons, Projec"& _ 
                "tBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, ProjectCustom2"& _ 
                ", ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateModified, Pro"& _ 
                "jectWIPCategory FROM ProjectHead WHERE (ProjectReference LIKE '%' + @ProjectRefer"& _ 
                "ence + '%')"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectReference", Global.System.Data.SqlDbType.VarChar, 2147483647, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectReference", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(15).Connection = Me.Connection
            Me._commandCollection(15).CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, ProjectC"& _ 
                "ustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActulDat"& _ 
                "e, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost, Proje"& _ 
                "ctTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, ProjectS"& _ 
                "upervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, ProjectInvDate,"& _ 
                " ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPersons, Projec"& _ 
                "tBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, ProjectCustom2"& _ 
                ", ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateModified, Pro"& _ 
                "jectWIPCategory FROM ProjectHead WHERE (ProjectReference LIKE '%' + @ProjectRefer"& _ 
                "ence + '%') AND (ProjBranch = @ProjBranch)"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectReference", Global.System.Data.SqlDbType.VarChar, 2147483647, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectReference", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjBranch", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(16) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(16).Connection = Me.Connection
            Me._commandCollection(16).CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, ProjectC"& _ 
                "ustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActulDat"& _ 
                "e, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost, Proje"& _ 
                "ctTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, ProjectS"& _ 
                "upervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, ProjectInvDate,"& _ 
                " ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPersons, Projec"& _ 
                "tBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, ProjectCustom2"& _ 
                ", ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateModified, Pro"& _ 
                "jectWIPCategory FROM ProjectHead WHERE (ProjectReference LIKE '%' + @ProjectRefer"& _ 
                "ence + '%') AND (ProjBranch = @ProjBranch) AND (ProjectStatus = @ProjectStatus)"
            Me._commandCollection(16).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectReference", Global.System.Data.SqlDbType.VarChar, 2147483647, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectReference", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjBranch", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectStatus", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(17) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(17).Connection = Me.Connection
            Me._commandCollection(17).CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, ProjectC"& _ 
                "ustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActulDat"& _ 
                "e, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost, Proje"& _ 
                "ctTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, ProjectS"& _ 
                "upervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, ProjectInvDate,"& _ 
                " ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPersons, Projec"& _ 
                "tBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, ProjectCustom2"& _ 
                ", ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateModified, Pro"& _ 
                "jectWIPCategory FROM ProjectHead WHERE (ProjectRefNo LIKE '%' + @ProjectRefNo + '"& _ 
                "%')"
            Me._commandCollection(17).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectRefNo", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectRefNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(18) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(18).Connection = Me.Connection
            Me._commandCollection(18).CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, ProjectC"& _ 
                "ustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActulDat"& _ 
                "e, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost, Proje"& _ 
                "ctTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, ProjectS"& _ 
                "upervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, ProjectInvDate,"& _ 
                " ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPersons, Projec"& _ 
                "tBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, ProjectCustom2"& _ 
                ", ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateModified, Pro"& _ 
                "jectWIPCategory FROM ProjectHead WHERE (ProjectRefNo LIKE '%' + @ProjectRefNo + '"& _ 
                "%') AND (ProjBranch = @ProjBranch)"
            Me._commandCollection(18).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectRefNo", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectRefNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjBranch", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(19) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(19).Connection = Me.Connection
            Me._commandCollection(19).CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, ProjectC"& _ 
                "ustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActulDat"& _ 
                "e, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost, Proje"& _ 
                "ctTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, ProjectS"& _ 
                "upervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, ProjectInvDate,"& _ 
                " ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPersons, Projec"& _ 
                "tBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, ProjectCustom2"& _ 
                ", ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateModified, Pro"& _ 
                "jectWIPCategory FROM ProjectHead WHERE (ProjectRefNo LIKE '%' + @ProjectRefNo + '"& _ 
                "%') AND (ProjBranch = @ProjBranch) AND (ProjectStatus = @ProjectStatus)"
            Me._commandCollection(19).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectRefNo", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectRefNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjBranch", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectStatus", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(20) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(20).Connection = Me.Connection
            Me._commandCollection(20).CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, ProjectC"& _ 
                "ustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActulDat"& _ 
                "e, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost, Proje"& _ 
                "ctTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, ProjectS"& _ 
                "upervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, ProjectInvDate,"& _ 
                " ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPersons, Projec"& _ 
                "tBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, ProjectCustom2"& _ 
                ", ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateModified, Pro"& _ 
                "jectWIPCategory FROM ProjectHead WHERE (ProjectStatus = @ProjectStatus)"
            Me._commandCollection(20).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectStatus", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(21) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(21).Connection = Me.Connection
            Me._commandCollection(21).CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, ProjectC"& _ 
                "ustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActulDat"& _ 
                "e, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost, Proje"& _ 
                "ctTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, ProjectS"& _ 
                "upervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, ProjectInvDate,"& _ 
                " ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPersons, Projec"& _ 
                "tBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, ProjectCustom2"& _ 
                ", ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateModified, Pro"& _ 
                "jectWIPCategory FROM ProjectHead WHERE (ProjectSupervaisor LIKE '%' + @ProjectSup"& _ 
                "ervaisor + '%')"
            Me._commandCollection(21).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectSupervaisor", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectSupervaisor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(22) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(22).Connection = Me.Connection
            Me._commandCollection(22).CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, ProjectC"& _ 
                "ustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActulDat"& _ 
                "e, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost, Proje"& _ 
                "ctTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, ProjectS"& _ 
                "upervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, ProjectInvDate,"& _ 
                " ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPersons, Projec"& _ 
                "tBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, ProjectCustom2"& _ 
                ", ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateModified, Pro"& _ 
                "jectWIPCategory FROM ProjectHead WHERE (ProjectSupervaisor LIKE '%' + @ProjectSup"& _ 
                "ervaisor + '%') AND (ProjBranch = @ProjBranch)"
            Me._commandCollection(22).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(22).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectSupervaisor", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectSupervaisor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(22).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjBranch", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(23) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(23).Connection = Me.Connection
            Me._commandCollection(23).CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, ProjectC"& _ 
                "ustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActulDat"& _ 
                "e, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost, Proje"& _ 
                "ctTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, ProjectS"& _ 
                "upervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, ProjectInvDate,"& _ 
                " ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPersons, Projec"& _ 
                "tBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, ProjectCustom2"& _ 
                ", ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateModified, Pro"& _ 
                "jectWIPCategory FROM ProjectHead WHERE (ProjectSupervaisor LIKE '%' + @ProjectSup"& _ 
                "ervaisor + '%') AND (ProjBranch = @ProjBranch) AND (ProjectStatus = @ProjectStatu"& _ 
                "s)"
            Me._commandCollection(23).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectSupervaisor", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectSupervaisor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjBranch", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectStatus", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(24) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(24).Connection = Me.Connection
            Me._commandCollection(24).CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, ProjectC"& _ 
                "ustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActulDat"& _ 
                "e, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost, Proje"& _ 
                "ctTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, ProjectS"& _ 
                "upervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, ProjectInvDate,"& _ 
                " ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPersons, Projec"& _ 
                "tBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, ProjectCustom2"& _ 
                ", ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateModified, Pro"& _ 
                "jectWIPCategory FROM ProjectHead WHERE (ProjVcNo LIKE '%' + CAST(@ProjVcNo AS varchar(11)) + '%')"
            Me._commandCollection(24).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(24).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjVcNo", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjVcNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(25) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(25).Connection = Me.Connection
            Me._commandCollection(25).CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, ProjectC"& _ 
                "ustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActulDat"& _ 
                "e, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost, Proje"& _ 
                "ctTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, ProjectS"& _ 
                "upervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, ProjectInvDate,"& _ 
                " ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPersons, Projec"& _ 
                "tBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, ProjectCustom2"& _ 
                ", ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateModified, Pro"& _ 
                "jectWIPCategory FROM ProjectHead WHERE (ProjVcNo = @ProjVcNo)"
            Me._commandCollection(25).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjVcNo", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjVcNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(26) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(26).Connection = Me.Connection
            Me._commandCollection(26).CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, ProjectC"& _ 
                "ustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActulDat"& _ 
                "e, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost, Proje"& _ 
                "ctTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, ProjectS"& _ 
                "upervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, ProjectInvDate,"& _ 
                " ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPersons, Projec"& _ 
                "tBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, ProjectCustom2"& _ 
                ", ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateModified, Pro"& _ 
                "jectWIPCategory FROM ProjectHead WHERE (ProjVcNo = @ProjVcNo) AND (ProjBranch = @"& _ 
                "ProjBranch)"
            Me._commandCollection(26).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjVcNo", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjVcNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjBranch", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(27) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(27).Connection = Me.Connection
            Me._commandCollection(27).CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, ProjectC"& _ 
                "ustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActulDat"& _ 
                "e, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost, Proje"& _ 
                "ctTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, ProjectS"& _ 
                "upervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, ProjectInvDate,"& _ 
                " ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPersons, Projec"& _ 
                "tBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, ProjectCustom2"& _ 
                ", ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateModified, Pro"& _ 
                "jectWIPCategory FROM ProjectHead WHERE (ProjVcNo = @ProjVcNo) AND (ProjBranch = @"& _ 
                "ProjBranch)"
            Me._commandCollection(27).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjVcNo", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjVcNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjBranch", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(28) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(28).Connection = Me.Connection
            Me._commandCollection(28).CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, ProjectC"& _ 
                "ustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActulDat"& _ 
                "e, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost, Proje"& _ 
                "ctTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, ProjectS"& _ 
                "upervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, ProjectInvDate,"& _ 
                " ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPersons, Projec"& _ 
                "tBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, ProjectCustom2"& _ 
                ", ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateModified, Pro"& _ 
                "jectWIPCategory FROM ProjectHead WHERE (ProjVcNo = @ProjVcNo) AND (ProjBranch = @"& _ 
                "ProjBranch) AND (ProjectStatus = @ProjectStatus)"
            Me._commandCollection(28).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjVcNo", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjVcNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjBranch", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectStatus", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(29) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(29).Connection = Me.Connection
            Me._commandCollection(29).CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, ProjectC"& _ 
                "ustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActulDat"& _ 
                "e, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost, Proje"& _ 
                "ctTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, ProjectS"& _ 
                "upervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, ProjectInvDate,"& _ 
                " ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPersons, Projec"& _ 
                "tBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, ProjectCustom2"& _ 
                ", ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateModified, Pro"& _ 
                "jectWIPCategory FROM ProjectHead WHERE (ProjectStatus = @ProjectStatus) AND (Proj"& _ 
                "Branch = @ProjBranch)"
            Me._commandCollection(29).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectStatus", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjBranch", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(30) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(30).Connection = Me.Connection
            Me._commandCollection(30).CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, ProjectC"& _ 
                "ustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActulDat"& _ 
                "e, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost, Proje"& _ 
                "ctTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, ProjectS"& _ 
                "upervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, ProjectInvDate,"& _ 
                " ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPersons, Projec"& _ 
                "tBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, ProjectCustom2"& _ 
                ", ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateModified, Pro"& _ 
                "jectWIPCategory FROM ProjectHead"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (ProjectStatus = @ProjectStatus) AND (ProjBranch ="& _ 
                " @ProjBranch) AND (ProjectWIPCategory = @ProjectWIPCategory)"
            Me._commandCollection(30).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(30).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectStatus", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(30).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjBranch", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(30).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectWIPCategory", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectWIPCategory", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(31) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(31).Connection = Me.Connection
            Me._commandCollection(31).CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, ProjectC"& _ 
                "ustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActulDat"& _ 
                "e, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost, Proje"& _ 
                "ctTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, ProjectS"& _ 
                "upervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, ProjectInvDate,"& _ 
                " ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPersons, Projec"& _ 
                "tBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, ProjectCustom2"& _ 
                ", ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateModified, Pro"& _ 
                "jectWIPCategory FROM ProjectHead WHERE (ProjectStatus <> @ProjectStatus) AND (Pro"& _ 
                "jBranch = @ProjBranch)"
            Me._commandCollection(31).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(31).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjectStatus", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjectStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(31).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjBranch", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(32) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(32).Connection = Me.Connection
            Me._commandCollection(32).CommandText = "SELECT JobID, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, ProjectC"& _ 
                "ustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActulDat"& _ 
                "e, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost, Proje"& _ 
                "ctTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, ProjectS"& _ 
                "upervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, ProjectInvDate,"& _ 
                " ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPersons, Projec"& _ 
                "tBankINVAmt, ProjectCashINVAmt, ProjectReceiptAmt, ProjectCustom1, ProjectCustom2"& _ 
                ", ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateModified, Pro"& _ 
                "jectWIPCategory FROM ProjectHead WHERE (ProjVcNo = @ProjVcNo) AND (ProjBranch = @"& _ 
                "ProjBranch)"
            Me._commandCollection(32).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(32).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjVcNo", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjVcNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(32).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProjBranch", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ProjBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
    End Class
    
End Namespace
