Option Strict Off
Option Explicit On

Namespace DordaFenDBDataSetTableAdapters
    
    Partial Public Class LedgerHeadTblTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overridable Overloads Function Update( _
                    ByVal LedName As String,  _
                    ByVal LedgID As String,  _
                    ByVal LedTaxReg As String,  _
                    ByVal LedMobNo As String,  _
                    ByVal LedAddress As String,  _
                    ByVal LedDescription As String,  _
                    ByVal LedCreditLimitAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal LedCreditLimitAmtPermission As String,  _
                    ByVal LedCreditDaysLimit As Global.System.Nullable(Of Integer),  _
                    ByVal LedCreditDaysPermission As String,  _
                    ByVal LedLedgerType As String,  _
                    ByVal LedgerUnder As String,  _
                    ByVal LedAccountSpecific As String,  _
                    ByVal LedDashboardDisplay As String,  _
                    ByVal LedPicture() As Byte,  _
                    ByVal LedAct As String,  _
                    ByVal LedState As String,  _
                    ByVal LedStateID As String,  _
                    ByVal LedStatementBalance As Global.System.Nullable(Of Decimal),  _
                    ByVal LedDefaultPricelist As String,  _
                    ByVal LedDefaultMOP As String,  _
                    ByVal LedDefaultSalesMan As String,  _
                    ByVal LedDefaultDiscPer As Global.System.Nullable(Of Decimal),  _
                    ByVal LedEmail As String,  _
                    ByVal LedArea As String,  _
                    ByVal DefTAXCatShortNo As String,  _
                    ByVal TotalCredit As Global.System.Nullable(Of Decimal),  _
                    ByVal TotalDebit As Global.System.Nullable(Of Decimal),  _
                    ByVal LedDisplayName As String,  _
                    ByVal LedStatementLockDate As Global.System.Nullable(Of Date),  _
                    ByVal LedStatementLockStatus As String,  _
                    ByVal LedDefTaxCalculation As String,  _
                    ByVal LedFixedLine As String,  _
                    ByVal PreviousPeriodCR As Global.System.Nullable(Of Decimal),  _
                    ByVal PreviousPeriodDR As Global.System.Nullable(Of Decimal),  _
                    ByVal PreviousPeriodTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal DisplayMOP As String,  _
                    ByVal LedShelfRent As Global.System.Nullable(Of Decimal),  _
                    ByVal LED_GROUP As String,  _
                    ByVal LED_MAINGROUP As String,  _
                    ByVal LED_SUBGROUP As String,  _
                    ByVal LED_TITTLE As String,  _
                    ByVal EmployeePIN As String,  _
                    ByVal Over120Days As Global.System.Nullable(Of Decimal),  _
                    ByVal Days0to30 As Global.System.Nullable(Of Decimal),  _
                    ByVal Days31to60 As Global.System.Nullable(Of Decimal),  _
                    ByVal Days61to90 As Global.System.Nullable(Of Decimal),  _
                    ByVal Days91to120 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_LedID As Integer,  _
                    ByVal Original_LedName As String,  _
                    ByVal Original_LedgID As String,  _
                    ByVal Original_LedTaxReg As String,  _
                    ByVal Original_LedMobNo As String,  _
                    ByVal Original_LedCreditLimitAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_LedCreditLimitAmtPermission As String,  _
                    ByVal Original_LedCreditDaysLimit As Global.System.Nullable(Of Integer),  _
                    ByVal Original_LedCreditDaysPermission As String,  _
                    ByVal Original_LedLedgerType As String,  _
                    ByVal Original_LedgerUnder As String,  _
                    ByVal Original_LedAccountSpecific As String,  _
                    ByVal Original_LedDashboardDisplay As String,  _
                    ByVal Original_LedAct As String,  _
                    ByVal Original_LedState As String,  _
                    ByVal Original_LedStateID As String,  _
                    ByVal Original_LedStatementBalance As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_LedDefaultPricelist As String,  _
                    ByVal Original_LedDefaultMOP As String,  _
                    ByVal Original_LedDefaultSalesMan As String,  _
                    ByVal Original_LedDefaultDiscPer As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_LedEmail As String,  _
                    ByVal Original_LedArea As String,  _
                    ByVal Original_DefTAXCatShortNo As String,  _
                    ByVal Original_TotalCredit As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TotalDebit As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_LedDisplayName As String,  _
                    ByVal Original_LedStatementLockDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_LedStatementLockStatus As String,  _
                    ByVal Original_LedDefTaxCalculation As String,  _
                    ByVal Original_LedFixedLine As String,  _
                    ByVal Original_PreviousPeriodCR As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PreviousPeriodDR As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PreviousPeriodTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DisplayMOP As String,  _
                    ByVal Original_LedShelfRent As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_LED_GROUP As String,  _
                    ByVal Original_LED_MAINGROUP As String,  _
                    ByVal Original_LED_SUBGROUP As String,  _
                    ByVal Original_LED_TITTLE As String,  _
                    ByVal Original_EmployeePIN As String,  _
                    ByVal Original_Over120Days As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Days0to30 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Days31to60 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Days61to90 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Days91to120 As Global.System.Nullable(Of Decimal),  _
                    ByVal LedID As Integer) As Integer
            If (LedName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(LedName,String)
            End If
            If (LedgID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(LedgID,String)
            End If
            If (LedTaxReg Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(LedTaxReg,String)
            End If
            If (LedMobNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(LedMobNo,String)
            End If
            If (LedAddress Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(LedAddress,String)
            End If
            If (LedDescription Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(LedDescription,String)
            End If
            If (LedCreditLimitAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(LedCreditLimitAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (LedCreditLimitAmtPermission Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(LedCreditLimitAmtPermission,String)
            End If
            If (LedCreditDaysLimit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(LedCreditDaysLimit.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (LedCreditDaysPermission Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(LedCreditDaysPermission,String)
            End If
            If (LedLedgerType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(LedLedgerType,String)
            End If
            If (LedgerUnder Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(LedgerUnder,String)
            End If
            If (LedAccountSpecific Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(LedAccountSpecific,String)
            End If
            If (LedDashboardDisplay Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(LedDashboardDisplay,String)
            End If
            If (LedPicture Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(LedPicture,Byte())
            End If
            If (LedAct Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(LedAct,String)
            End If
            If (LedState Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(LedState,String)
            End If
            If (LedStateID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(LedStateID,String)
            End If
            If (LedStatementBalance.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(LedStatementBalance.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (LedDefaultPricelist Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(LedDefaultPricelist,String)
            End If
            If (LedDefaultMOP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(LedDefaultMOP,String)
            End If
            If (LedDefaultSalesMan Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(LedDefaultSalesMan,String)
            End If
            If (LedDefaultDiscPer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(LedDefaultDiscPer.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (LedEmail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(LedEmail,String)
            End If
            If (LedArea Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(LedArea,String)
            End If
            If (DefTAXCatShortNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(DefTAXCatShortNo,String)
            End If
            If (TotalCredit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(TotalCredit.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (TotalDebit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(TotalDebit.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (LedDisplayName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(LedDisplayName,String)
            End If
            If (LedStatementLockDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(LedStatementLockDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (LedStatementLockStatus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(LedStatementLockStatus,String)
            End If
            If (LedDefTaxCalculation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(LedDefTaxCalculation,String)
            End If
            If (LedFixedLine Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(LedFixedLine,String)
            End If
            If (PreviousPeriodCR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(PreviousPeriodCR.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (PreviousPeriodDR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(PreviousPeriodDR.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (PreviousPeriodTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(PreviousPeriodTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (DisplayMOP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(DisplayMOP,String)
            End If
            If (LedShelfRent.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(LedShelfRent.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (LED_GROUP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(LED_GROUP,String)
            End If
            If (LED_MAINGROUP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(LED_MAINGROUP,String)
            End If
            If (LED_SUBGROUP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(LED_SUBGROUP,String)
            End If
            If (LED_TITTLE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(LED_TITTLE,String)
            End If
            If (EmployeePIN Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(EmployeePIN,String)
            End If
            If (Over120Days.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Over120Days.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (Days0to30.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Days0to30.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (Days31to60.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Days31to60.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Days61to90.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Days61to90.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Days91to120.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Days91to120.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_LedID,Integer)
            If (Original_LedName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_LedName,String)
            End If
            If (Original_LedgID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_LedgID,String)
            End If
            If (Original_LedTaxReg Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_LedTaxReg,String)
            End If
            If (Original_LedMobNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_LedMobNo,String)
            End If
            If (Original_LedCreditLimitAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_LedCreditLimitAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Original_LedCreditLimitAmtPermission Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_LedCreditLimitAmtPermission,String)
            End If
            If (Original_LedCreditDaysLimit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_LedCreditDaysLimit.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (Original_LedCreditDaysPermission Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_LedCreditDaysPermission,String)
            End If
            If (Original_LedLedgerType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_LedLedgerType,String)
            End If
            If (Original_LedgerUnder Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_LedgerUnder,String)
            End If
            If (Original_LedAccountSpecific Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_LedAccountSpecific,String)
            End If
            If (Original_LedDashboardDisplay Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_LedDashboardDisplay,String)
            End If
            If (Original_LedAct Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_LedAct,String)
            End If
            If (Original_LedState Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_LedState,String)
            End If
            If (Original_LedStateID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_LedStateID,String)
            End If
            If (Original_LedStatementBalance.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_LedStatementBalance.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Original_LedDefaultPricelist Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_LedDefaultPricelist,String)
            End If
            If (Original_LedDefaultMOP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_LedDefaultMOP,String)
            End If
            If (Original_LedDefaultSalesMan Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_LedDefaultSalesMan,String)
            End If
            If (Original_LedDefaultDiscPer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_LedDefaultDiscPer.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (Original_LedEmail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_LedEmail,String)
            End If
            If (Original_LedArea Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_LedArea,String)
            End If
            If (Original_DefTAXCatShortNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_DefTAXCatShortNo,String)
            End If
            If (Original_TotalCredit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_TotalCredit.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (Original_TotalDebit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_TotalDebit.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (Original_LedDisplayName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_LedDisplayName,String)
            End If
            If (Original_LedStatementLockDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_LedStatementLockDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (Original_LedStatementLockStatus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_LedStatementLockStatus,String)
            End If
            If (Original_LedDefTaxCalculation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_LedDefTaxCalculation,String)
            End If
            If (Original_LedFixedLine Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_LedFixedLine,String)
            End If
            If (Original_PreviousPeriodCR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_PreviousPeriodCR.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (Original_PreviousPeriodDR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_PreviousPeriodDR.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (Original_PreviousPeriodTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_PreviousPeriodTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Original_DisplayMOP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_DisplayMOP,String)
            End If
            If (Original_LedShelfRent.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_LedShelfRent.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (Original_LED_GROUP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_LED_GROUP,String)
            End If
            If (Original_LED_MAINGROUP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_LED_MAINGROUP,String)
            End If
            If (Original_LED_SUBGROUP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_LED_SUBGROUP,String)
            End If
            If (Original_LED_TITTLE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_LED_TITTLE,String)
            End If
            If (Original_EmployeePIN Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_EmployeePIN,String)
            End If
            If (Original_Over120Days.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_Over120Days.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (Original_Days0to30.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_Days0to30.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (Original_Days31to60.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_Days31to60.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (Original_Days61to90.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_Days61to90.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            End If
            If (Original_Days91to120.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_Days91to120.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(139).Value = CType(LedID,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
