Namespace DordaFenDBDataSetTableAdapters
    
    Partial Public Class LedgerHeadTblTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.DordaFenDBConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(11) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT LedID, LedName, LedgID, LedTaxReg, LedMobNo, LedAddress, LedDescription, " & _
                "LedCreditLimitAmt, LedCreditLimitAmtPermission, LedCreditDaysLimit, LedCreditDa" & _
                "ysPermission, LedLedgerType, LedgerUnder, LedAccountSpecific, LedDashboardDispl" & _
                "ay, LedPicture, LedAct, LedState, LedStateID, LedStatementBalance, LedDefaultPr" & _
                "icelist, LedDefaultMOP, LedDefaultSalesMan, LedDefaultDiscPer, LedEmail, LedAre" & _
                "a, DefTAXCatShortNo, TotalCredit, TotalDebit, LedDisplayName, LedStatementLockD" & _
                "ate, LedStatementLockStatus, LedDefTaxCalculation, LedFixedLine, PreviousPeriodC" & _
                "R, PreviousPeriodDR, PreviousPeriodTotal, DisplayMOP, LedShelfRent, LED_GROUP, L" & _
                "ED_MAINGROUP, LED_SUBGROUP, LED_TITTLE, EmployeePIN, Over120Days, Days0to30, Day" & _
                "s31to60, Days61to90, Days91to120, CRIdentifier, Street, Block, Building, RoomUnit, City, Co" & _
                "untryCode, PartyCategory, PartyCountry FROM LedgerHeadTbl"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT LedID, LedName, LedgID, LedTaxReg, LedMobNo, LedAddress, LedDescription, " & _
                "LedCreditLimitAmt, LedCreditLimitAmtPermission, LedCreditDaysLimit, LedCreditDa" & _
                "ysPermission, LedLedgerType, LedgerUnder, LedAccountSpecific, LedDashboardDispl" & _
                "ay, LedPicture, LedAct, LedState, LedStateID, LedStatementBalance, LedDefaultPr" & _
                "icelist, LedDefaultMOP, LedDefaultSalesMan, LedDefaultDiscPer, LedEmail, LedAre" & _
                "a, DefTAXCatShortNo, TotalCredit, TotalDebit, LedDisplayName, LedStatementLockD" & _
                "ate, LedStatementLockStatus, LedDefTaxCalculation, LedFixedLine, PreviousPeriodC" & _
                "R, PreviousPeriodDR, PreviousPeriodTotal, DisplayMOP, LedShelfRent, LED_GROUP, L" & _
                "ED_MAINGROUP, LED_SUBGROUP, LED_TITTLE, EmployeePIN, Over120Days, Days0to30, Day" & _
                "s31to60, Days61to90, Days91to120, CRIdentifier, Street, Block, Building, RoomUnit, City, Co" & _
                "untryCode, PartyCategory, PartyCountry FROM LedgerHeadTbl WHERE (LedAccountSpecific = @L"& _ 
                "edAccountSpecific) AND (DisplayMOP = @DisplayMOP)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedAccountSpecific", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedAccountSpecific", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DisplayMOP", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "DisplayMOP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT LedID, LedName, LedgID, LedTaxReg, LedMobNo, LedAddress, LedDescription, " & _
                "LedCreditLimitAmt, LedCreditLimitAmtPermission, LedCreditDaysLimit, LedCreditDa" & _
                "ysPermission, LedLedgerType, LedgerUnder, LedAccountSpecific, LedDashboardDispl" & _
                "ay, LedPicture, LedAct, LedState, LedStateID, LedStatementBalance, LedDefaultPr" & _
                "icelist, LedDefaultMOP, LedDefaultSalesMan, LedDefaultDiscPer, LedEmail, LedAre" & _
                "a, DefTAXCatShortNo, TotalCredit, TotalDebit, LedDisplayName, LedStatementLockD" & _
                "ate, LedStatementLockStatus, LedDefTaxCalculation, LedFixedLine, PreviousPeriodC" & _
                "R, PreviousPeriodDR, PreviousPeriodTotal, DisplayMOP, LedShelfRent, LED_GROUP, L" & _
                "ED_MAINGROUP, LED_SUBGROUP, LED_TITTLE, EmployeePIN, Over120Days, Days0to30, Day" & _
                "s31to60, Days61to90, Days91to120, CRIdentifier, Street, Block, Building, RoomUnit, City, Co" & _
                "untryCode, PartyCategory, PartyCountry FROM LedgerHeadTbl WHERE (LED_TITTLE = @LED_"& _ 
                "TITTLE)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LED_TITTLE", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "LED_TITTLE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT LedID, LedName, LedgID, LedTaxReg, LedMobNo, LedAddress, LedDescription, " & _
                "LedCreditLimitAmt, LedCreditLimitAmtPermission, LedCreditDaysLimit, LedCreditDa" & _
                "ysPermission, LedLedgerType, LedgerUnder, LedAccountSpecific, LedDashboardDispl" & _
                "ay, LedPicture, LedAct, LedState, LedStateID, LedStatementBalance, LedDefaultPr" & _
                "icelist, LedDefaultMOP, LedDefaultSalesMan, LedDefaultDiscPer, LedEmail, LedAre" & _
                "a, DefTAXCatShortNo, TotalCredit, TotalDebit, LedDisplayName, LedStatementLockD" & _
                "ate, LedStatementLockStatus, LedDefTaxCalculation, LedFixedLine, PreviousPeriodC" & _
                "R, PreviousPeriodDR, PreviousPeriodTotal, DisplayMOP, LedShelfRent, LED_GROUP, L" & _
                "ED_MAINGROUP, LED_SUBGROUP, LED_TITTLE, EmployeePIN, Over120Days, Days0to30, Day" & _
                "s31to60, Days61to90, Days91to120, CRIdentifier, Street, Block, Building, RoomUnit, City, Co" & _
                "untryCode, PartyCategory, PartyCountry FROM LedgerHeadTbl WHERE (LED_TITTLE = @LED_"& _ 
                "TITTLE) AND (LED_MAINGROUP = @LED_MAINGROUP)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LED_TITTLE", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "LED_TITTLE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LED_MAINGROUP", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "LED_MAINGROUP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT LedID, LedName, LedgID, LedTaxReg, LedMobNo, LedAddress, LedDescription, " & _
                "LedCreditLimitAmt, LedCreditLimitAmtPermission, LedCreditDaysLimit, LedCreditDa" & _
                "ysPermission, LedLedgerType, LedgerUnder, LedAccountSpecific, LedDashboardDispl" & _
                "ay, LedPicture, LedAct, LedState, LedStateID, LedStatementBalance, LedDefaultPr" & _
                "icelist, LedDefaultMOP, LedDefaultSalesMan, LedDefaultDiscPer, LedEmail, LedAre" & _
                "a, DefTAXCatShortNo, TotalCredit, TotalDebit, LedDisplayName, LedStatementLockD" & _
                "ate, LedStatementLockStatus, LedDefTaxCalculation, LedFixedLine, PreviousPeriodC" & _
                "R, PreviousPeriodDR, PreviousPeriodTotal, DisplayMOP, LedShelfRent, LED_GROUP, L" & _
                "ED_MAINGROUP, LED_SUBGROUP, LED_TITTLE, EmployeePIN, Over120Days, Days0to30, Day" & _
                "s31to60, Days61to90, Days91to120, CRIdentifier, Street, Block, Building, RoomUnit, City, Co" & _
                "untryCode, PartyCategory, PartyCountry FROM LedgerHeadTbl WHERE (LED_TITTLE = @LED_"& _ 
                "TITTLE) AND (LED_MAINGROUP = @LED_MAINGROUP) AND (LED_GROUP = @LED_GROUP)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LED_TITTLE", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "LED_TITTLE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LED_MAINGROUP", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "LED_MAINGROUP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LED_GROUP", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "LED_GROUP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT LedID, LedName, LedgID, LedTaxReg, LedMobNo, LedAddress, LedDescription, " & _
                "LedCreditLimitAmt, LedCreditLimitAmtPermission, LedCreditDaysLimit, LedCreditDa" & _
                "ysPermission, LedLedgerType, LedgerUnder, LedAccountSpecific, LedDashboardDispl" & _
                "ay, LedPicture, LedAct, LedState, LedStateID, LedStatementBalance, LedDefaultPr" & _
                "icelist, LedDefaultMOP, LedDefaultSalesMan, LedDefaultDiscPer, LedEmail, LedAre" & _
                "a, DefTAXCatShortNo, TotalCredit, TotalDebit, LedDisplayName, LedStatementLockD" & _
                "ate, LedStatementLockStatus, LedDefTaxCalculation, LedFixedLine, PreviousPeriodC" & _
                "R, PreviousPeriodDR, PreviousPeriodTotal, DisplayMOP, LedShelfRent, LED_GROUP, L" & _
                "ED_MAINGROUP, LED_SUBGROUP, LED_TITTLE, EmployeePIN, Over120Days, Days0to30, Day" & _
                "s31to60, Days61to90, Days91to120, CRIdentifier, Street, Block, Building, RoomUnit, City, Co" & _
                "untryCode, PartyCategory, PartyCountry FROM LedgerHeadTbl WHERE (LED_TITTLE = @LED_"& _ 
                "TITTLE) AND (LED_MAINGROUP = @LED_MAINGROUP) AND (LED_GROUP = @LED_GROUP) AND (L"& _ 
                "ED_SUBGROUP = @LED_SUBGROUP)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LED_TITTLE", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "LED_TITTLE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LED_MAINGROUP", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "LED_MAINGROUP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LED_GROUP", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "LED_GROUP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LED_SUBGROUP", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "LED_SUBGROUP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT LedID, LedName, LedgID, LedTaxReg, LedMobNo, LedAddress, LedDescription, " & _
                "LedCreditLimitAmt, LedCreditLimitAmtPermission, LedCreditDaysLimit, LedCreditDa" & _
                "ysPermission, LedLedgerType, LedgerUnder, LedAccountSpecific, LedDashboardDispl" & _
                "ay, LedPicture, LedAct, LedState, LedStateID, LedStatementBalance, LedDefaultPr" & _
                "icelist, LedDefaultMOP, LedDefaultSalesMan, LedDefaultDiscPer, LedEmail, LedAre" & _
                "a, DefTAXCatShortNo, TotalCredit, TotalDebit, LedDisplayName, LedStatementLockD" & _
                "ate, LedStatementLockStatus, LedDefTaxCalculation, LedFixedLine, PreviousPeriodC" & _
                "R, PreviousPeriodDR, PreviousPeriodTotal, DisplayMOP, LedShelfRent, LED_GROUP, L" & _
                "ED_MAINGROUP, LED_SUBGROUP, LED_TITTLE, EmployeePIN, Over120Days, Days0to30, Day" & _
                "s31to60, Days61to90, Days91to120, CRIdentifier, Street, Block, Building, RoomUnit, City, Co" & _
                "untryCode, PartyCategory, PartyCountry FROM LedgerHeadTbl WHERE (LedName = @LedName)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedName", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "LedName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT LedID, LedName, LedgID, LedTaxReg, LedMobNo, LedAddress, LedDescription, " & _
                "LedCreditLimitAmt, LedCreditLimitAmtPermission, LedCreditDaysLimit, LedCreditDa" & _
                "ysPermission, LedLedgerType, LedgerUnder, LedAccountSpecific, LedDashboardDispl" & _
                "ay, LedPicture, LedAct, LedState, LedStateID, LedStatementBalance, LedDefaultPr" & _
                "icelist, LedDefaultMOP, LedDefaultSalesMan, LedDefaultDiscPer, LedEmail, LedAre" & _
                "a, DefTAXCatShortNo, TotalCredit, TotalDebit, LedDisplayName, LedStatementLockD" & _
                "ate, LedStatementLockStatus, LedDefTaxCalculation, LedFixedLine, PreviousPeriodC" & _
                "R, PreviousPeriodDR, PreviousPeriodTotal, DisplayMOP, LedShelfRent, LED_GROUP, L" & _
                "ED_MAINGROUP, LED_SUBGROUP, LED_TITTLE, EmployeePIN, Over120Days, Days0to30, Day" & _
                "s31to60, Days61to90, Days91to120, CRIdentifier, Street, Block, Building, RoomUnit, City, Co" & _
                "untryCode, PartyCategory, PartyCountry FROM LedgerHeadTbl WHERE (LedAccountSpecific = @L"& _ 
                "edAccountSpecific)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedAccountSpecific", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedAccountSpecific", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT LedID, LedName, LedgID, LedTaxReg, LedMobNo, LedAddress, LedDescription, " & _
                "LedCreditLimitAmt, LedCreditLimitAmtPermission, LedCreditDaysLimit, LedCreditDa" & _
                "ysPermission, LedLedgerType, LedgerUnder, LedAccountSpecific, LedDashboardDispl" & _
                "ay, LedPicture, LedAct, LedState, LedStateID, LedStatementBalance, LedDefaultPr" & _
                "icelist, LedDefaultMOP, LedDefaultSalesMan, LedDefaultDiscPer, LedEmail, LedAre" & _
                "a, DefTAXCatShortNo, TotalCredit, TotalDebit, LedDisplayName, LedStatementLockD" & _
                "ate, LedStatementLockStatus, LedDefTaxCalculation, LedFixedLine, PreviousPeriodC" & _
                "R, PreviousPeriodDR, PreviousPeriodTotal, DisplayMOP, LedShelfRent, LED_GROUP, L" & _
                "ED_MAINGROUP, LED_SUBGROUP, LED_TITTLE, EmployeePIN, Over120Days, Days0to30, Day" & _
                "s31to60, Days61to90, Days91to120, CRIdentifier, Street, Block, Building, RoomUnit, City, Co" & _
                "untryCode, PartyCategory, PartyCountry FROM LedgerHeadTbl WHERE (LedArea = @LedArea)"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedArea", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "LedArea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT LedID, LedName, LedgID, LedTaxReg, LedMobNo, LedAddress, LedDescription, " & _
                "LedCreditLimitAmt, LedCreditLimitAmtPermission, LedCreditDaysLimit, LedCreditDa" & _
                "ysPermission, LedLedgerType, LedgerUnder, LedAccountSpecific, LedDashboardDispl" & _
                "ay, LedPicture, LedAct, LedState, LedStateID, LedStatementBalance, LedDefaultPr" & _
                "icelist, LedDefaultMOP, LedDefaultSalesMan, LedDefaultDiscPer, LedEmail, LedAre" & _
                "a, DefTAXCatShortNo, TotalCredit, TotalDebit, LedDisplayName, LedStatementLockD" & _
                "ate, LedStatementLockStatus, LedDefTaxCalculation, LedFixedLine, PreviousPeriodC" & _
                "R, PreviousPeriodDR, PreviousPeriodTotal, DisplayMOP, LedShelfRent, LED_GROUP, L" & _
                "ED_MAINGROUP, LED_SUBGROUP, LED_TITTLE, EmployeePIN, Over120Days, Days0to30, Day" & _
                "s31to60, Days61to90, Days91to120, CRIdentifier, Street, Block, Building, RoomUnit, City, Co" & _
                "untryCode, PartyCategory, PartyCountry FROM LedgerHeadTbl WHERE (LedgerUnder = @Led"& _ 
                "gerUnder)"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedgerUnder", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedgerUnder", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT LedID, LedName, LedgID, LedTaxReg, LedMobNo, LedAddress, LedDescription, " & _
                "LedCreditLimitAmt, LedCreditLimitAmtPermission, LedCreditDaysLimit, LedCreditDa" & _
                "ysPermission, LedLedgerType, LedgerUnder, LedAccountSpecific, LedDashboardDispl" & _
                "ay, LedPicture, LedAct, LedState, LedStateID, LedStatementBalance, LedDefaultPr" & _
                "icelist, LedDefaultMOP, LedDefaultSalesMan, LedDefaultDiscPer, LedEmail, LedAre" & _
                "a, DefTAXCatShortNo, TotalCredit, TotalDebit, LedDisplayName, LedStatementLockD" & _
                "ate, LedStatementLockStatus, LedDefTaxCalculation, LedFixedLine, PreviousPeriodC" & _
                "R, PreviousPeriodDR, PreviousPeriodTotal, DisplayMOP, LedShelfRent, LED_GROUP, L" & _
                "ED_MAINGROUP, LED_SUBGROUP, LED_TITTLE, EmployeePIN, Over120Days, Days0to30, Day" & _
                "s31to60, Days61to90, Days91to120, CRIdentifier, Street, Block, Building, RoomUnit, City, Co" & _
                "untryCode, PartyCategory, PartyCountry FROM LedgerHeadTbl WHERE (LedLedgerType = @L"& _ 
                "edLedgerType)"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedLedgerType", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedLedgerType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(11) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "SELECT LedID, LedName, LedgID, LedTaxReg, LedMobNo, LedAddress, LedDescription, " & _
                "LedCreditLimitAmt, LedCreditLimitAmtPermission, LedCreditDaysLimit, LedCreditDa" & _
                "ysPermission, LedLedgerType, LedgerUnder, LedAccountSpecific, LedDashboardDispl" & _
                "ay, LedPicture, LedAct, LedState, LedStateID, LedStatementBalance, LedDefaultPr" & _
                "icelist, LedDefaultMOP, LedDefaultSalesMan, LedDefaultDiscPer, LedEmail, LedAre" & _
                "a, DefTAXCatShortNo, TotalCredit, TotalDebit, LedDisplayName, LedStatementLockD" & _
                "ate, LedStatementLockStatus, LedDefTaxCalculation, LedFixedLine, PreviousPeriodC" & _
                "R, PreviousPeriodDR, PreviousPeriodTotal, DisplayMOP, LedShelfRent, LED_GROUP, L" & _
                "ED_MAINGROUP, LED_SUBGROUP, LED_TITTLE, EmployeePIN, Over120Days, Days0to30, Day" & _
                "s31to60, Days61to90, Days91to120, CRIdentifier, Street, Block, Building, RoomUnit, City, Co" & _
                "untryCode, PartyCategory, PartyCountry FROM LedgerHeadTbl WHERE (LedName LIKE '%' +"& _ 
                " @LedName + '%')"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedName", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "LedName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DordaFenDBDataSet.LedgerHeadTblDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DordaFenDBDataSet.LedgerHeadTblDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DordaFenDBDataSet.LedgerHeadTblDataTable = New DordaFenDBDataSet.LedgerHeadTblDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy_MOPActived(ByVal dataTable As DordaFenDBDataSet.LedgerHeadTblDataTable, ByVal LedAccountSpecific As String, ByVal DisplayMOP As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (LedAccountSpecific Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(LedAccountSpecific,String)
            End If
            If (DisplayMOP Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(DisplayMOP,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByCOA1(ByVal dataTable As DordaFenDBDataSet.LedgerHeadTblDataTable, ByVal LED_TITTLE As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (LED_TITTLE Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(LED_TITTLE,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByCOA2(ByVal dataTable As DordaFenDBDataSet.LedgerHeadTblDataTable, ByVal LED_TITTLE As String, ByVal LED_MAINGROUP As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (LED_TITTLE Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(LED_TITTLE,String)
            End If
            If (LED_MAINGROUP Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(LED_MAINGROUP,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByCOA3(ByVal dataTable As DordaFenDBDataSet.LedgerHeadTblDataTable, ByVal LED_TITTLE As String, ByVal LED_MAINGROUP As String, ByVal LED_GROUP As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (LED_TITTLE Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(LED_TITTLE,String)
            End If
            If (LED_MAINGROUP Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(LED_MAINGROUP,String)
            End If
            If (LED_GROUP Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(LED_GROUP,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByCOA4(ByVal dataTable As DordaFenDBDataSet.LedgerHeadTblDataTable, ByVal LED_TITTLE As String, ByVal LED_MAINGROUP As String, ByVal LED_GROUP As String, ByVal LED_SUBGROUP As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (LED_TITTLE Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(LED_TITTLE,String)
            End If
            If (LED_MAINGROUP Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(LED_MAINGROUP,String)
            End If
            If (LED_GROUP Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(LED_GROUP,String)
            End If
            If (LED_SUBGROUP Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(LED_SUBGROUP,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
    End Class
    
End Namespace
