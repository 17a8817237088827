Option Strict Off
Option Explicit On

Namespace DordaFenDBDataSetTableAdapters
    
    Partial Public Class LedgerHeadTblTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal LedName As String, ByVal LedgID As String, ByVal LedTaxReg As String, ByVal LedMobNo As String, ByVal LedAddress As String, ByVal LedDescription As String, ByVal LedCreditLimitAmt As Global.System.Nullable(Of Decimal), ByVal LedCreditLimitAmtPermission As String, ByVal LedCreditDaysLimit As Global.System.Nullable(Of Integer), ByVal LedCreditDaysPermission As String, ByVal LedLedgerType As String, ByVal LedgerUnder As String, ByVal LedAccountSpecific As String, ByVal LedDashboardDisplay As String, ByVal LedPicture() As Byte, ByVal LedAct As String, ByVal LedState As String, ByVal LedStateID As String, ByVal LedStatementBalance As Global.System.Nullable(Of Decimal), ByVal LedDefaultPricelist As String, ByVal LedDefaultMOP As String, ByVal LedDefaultSalesMan As String, ByVal LedDefaultDiscPer As Global.System.Nullable(Of Decimal), ByVal LedEmail As String, ByVal LedArea As String, ByVal DefTAXCatShortNo As String, ByVal TotalCredit As Global.System.Nullable(Of Decimal), ByVal TotalDebit As Global.System.Nullable(Of Decimal), ByVal LedDisplayName As String, ByVal LedStatementLockDate As Global.System.Nullable(Of Date), ByVal LedStatementLockStatus As String, ByVal LedDefTaxCalculation As String, ByVal LedFixedLine As String, ByVal PreviousPeriodCR As Global.System.Nullable(Of Decimal), ByVal PreviousPeriodDR As Global.System.Nullable(Of Decimal), ByVal PreviousPeriodTotal As Global.System.Nullable(Of Decimal), ByVal DisplayMOP As String, ByVal LedShelfRent As Global.System.Nullable(Of Decimal), ByVal LED_GROUP As String, ByVal LED_MAINGROUP As String, ByVal LED_SUBGROUP As String, ByVal LED_TITTLE As String, ByVal EmployeePIN As String, ByVal Over120Days As Global.System.Nullable(Of Decimal), ByVal Days0to30 As Global.System.Nullable(Of Decimal), ByVal Days31to60 As Global.System.Nullable(Of Decimal), ByVal Days61to90 As Global.System.Nullable(Of Decimal), ByVal Days91to120 As Global.System.Nullable(Of Decimal)) As Integer
            If (LedName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(LedName,String)
            End If
            If (LedgID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(LedgID,String)
            End If
            If (LedTaxReg Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(LedTaxReg,String)
            End If
            If (LedMobNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(LedMobNo,String)
            End If
            If (LedAddress Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(LedAddress,String)
            End If
            If (LedDescription Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(LedDescription,String)
            End If
            If (LedCreditLimitAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(LedCreditLimitAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (LedCreditLimitAmtPermission Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(LedCreditLimitAmtPermission,String)
            End If
            If (LedCreditDaysLimit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(LedCreditDaysLimit.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (LedCreditDaysPermission Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(LedCreditDaysPermission,String)
            End If
            If (LedLedgerType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(LedLedgerType,String)
            End If
            If (LedgerUnder Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(LedgerUnder,String)
            End If
            If (LedAccountSpecific Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(LedAccountSpecific,String)
            End If
            If (LedDashboardDisplay Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(LedDashboardDisplay,String)
            End If
            If (LedPicture Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(LedPicture,Byte())
            End If
            If (LedAct Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(LedAct,String)
            End If
            If (LedState Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(LedState,String)
            End If
            If (LedStateID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(LedStateID,String)
            End If
            If (LedStatementBalance.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(LedStatementBalance.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (LedDefaultPricelist Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(LedDefaultPricelist,String)
            End If
            If (LedDefaultMOP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(LedDefaultMOP,String)
            End If
            If (LedDefaultSalesMan Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(LedDefaultSalesMan,String)
            End If
            If (LedDefaultDiscPer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(LedDefaultDiscPer.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (LedEmail Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(LedEmail,String)
            End If
            If (LedArea Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(LedArea,String)
            End If
            If (DefTAXCatShortNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(DefTAXCatShortNo,String)
            End If
            If (TotalCredit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(TotalCredit.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (TotalDebit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(TotalDebit.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (LedDisplayName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(LedDisplayName,String)
            End If
            If (LedStatementLockDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(LedStatementLockDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (LedStatementLockStatus Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(LedStatementLockStatus,String)
            End If
            If (LedDefTaxCalculation Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(LedDefTaxCalculation,String)
            End If
            If (LedFixedLine Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(LedFixedLine,String)
            End If
            If (PreviousPeriodCR.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(PreviousPeriodCR.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (PreviousPeriodDR.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(PreviousPeriodDR.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (PreviousPeriodTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(PreviousPeriodTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (DisplayMOP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(DisplayMOP,String)
            End If
            If (LedShelfRent.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(LedShelfRent.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (LED_GROUP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(LED_GROUP,String)
            End If
            If (LED_MAINGROUP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(LED_MAINGROUP,String)
            End If
            If (LED_SUBGROUP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(LED_SUBGROUP,String)
            End If
            If (LED_TITTLE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(LED_TITTLE,String)
            End If
            If (EmployeePIN Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(EmployeePIN,String)
            End If
            If (Over120Days.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(Over120Days.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (Days0to30.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(Days0to30.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (Days31to60.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(Days31to60.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Days61to90.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(Days61to90.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Days91to120.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(Days91to120.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
