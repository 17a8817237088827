Namespace DordaFenDBDataSetTableAdapters
    
    Partial Public Class ProjectHeadTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal ProjectDescription As String,  _
                    ByVal ProjectCustomer As String,  _
                    ByVal ProjectCustomerAddress As String,  _
                    ByVal ProjectCustomerMobile As String,  _
                    ByVal ProjectLocation As String,  _
                    ByVal ProjectStartDate As Global.System.Nullable(Of Date),  _
                    ByVal ProjectEndDate As Global.System.Nullable(Of Date),  _
                    ByVal ProjectActulDate As Global.System.Nullable(Of Date),  _
                    ByVal ProjectStatus As String,  _
                    ByVal ProjectEstimatedAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal ProjectActualAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal ProjectCost As Global.System.Nullable(Of Decimal),  _
                    ByVal ProjectTaxClass As String,  _
                    ByVal ProjectTaxPer As Global.System.Nullable(Of Decimal),  _
                    ByVal ProjectCollectedAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal ProjectBalanceAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal ProjectSupervaisor As String,  _
                    ByVal ProjectReference As String,  _
                    ByVal ProjectDetails As String,  _
                    ByVal ProjectFinishedInv As String,  _
                    ByVal ProjectInvDate As Global.System.Nullable(Of Date),  _
                    ByVal ProjectProfit As Global.System.Nullable(Of Decimal),  _
                    ByVal FinishedPer As String,  _
                    ByVal ProjBranch As String,  _
                    ByVal ProjVcNo As Global.System.Nullable(Of Integer),  _
                    ByVal ProjectAssignedPersons As String,  _
                    ByVal ProjectBankINVAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal ProjectCashINVAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal ProjectReceiptAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal ProjectCustom1 As String,  _
                    ByVal ProjectCustom2 As String,  _
                    ByVal ProjectCustom3 As String,  _
                    ByVal ProjectCustom4 As String,  _
                    ByVal ProjectCustom5 As String,  _
                    ByVal ProjectRefNo As String,  _
                    ByVal DateModified As String,  _
                    ByVal ProjectWIPCategory As String) As Integer
            If (ProjectDescription Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(ProjectDescription,String)
            End If
            If (ProjectCustomer Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(ProjectCustomer,String)
            End If
            If (ProjectCustomerAddress Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(ProjectCustomerAddress,String)
            End If
            If (ProjectCustomerMobile Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(ProjectCustomerMobile,String)
            End If
            If (ProjectLocation Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(ProjectLocation,String)
            End If
            If (ProjectStartDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(ProjectStartDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (ProjectEndDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(ProjectEndDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (ProjectActulDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(ProjectActulDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (ProjectStatus Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(ProjectStatus,String)
            End If
            If (ProjectEstimatedAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(ProjectEstimatedAmount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (ProjectActualAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(ProjectActualAmount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (ProjectCost.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(ProjectCost.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (ProjectTaxClass Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(ProjectTaxClass,String)
            End If
            If (ProjectTaxPer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(ProjectTaxPer.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (ProjectCollectedAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(ProjectCollectedAmount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (ProjectBalanceAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(ProjectBalanceAmount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (ProjectSupervaisor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(ProjectSupervaisor,String)
            End If
            If (ProjectReference Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(ProjectReference,String)
            End If
            If (ProjectDetails Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(ProjectDetails,String)
            End If
            If (ProjectFinishedInv Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(ProjectFinishedInv,String)
            End If
            If (ProjectInvDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(ProjectInvDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (ProjectProfit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(ProjectProfit.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (FinishedPer Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(FinishedPer,String)
            End If
            If (ProjBranch Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(ProjBranch,String)
            End If
            If (ProjVcNo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(ProjVcNo.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (ProjectAssignedPersons Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(ProjectAssignedPersons,String)
            End If
            If (ProjectBankINVAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(ProjectBankINVAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (ProjectCashINVAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(ProjectCashINVAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (ProjectReceiptAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(ProjectReceiptAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (ProjectCustom1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(ProjectCustom1,String)
            End If
            If (ProjectCustom2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(ProjectCustom2,String)
            End If
            If (ProjectCustom3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(ProjectCustom3,String)
            End If
            If (ProjectCustom4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(ProjectCustom4,String)
            End If
            If (ProjectCustom5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(ProjectCustom5,String)
            End If
            If (ProjectRefNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(ProjectRefNo,String)
            End If
            If (DateModified Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(DateModified,String)
            End If
            If (ProjectWIPCategory Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(ProjectWIPCategory,String)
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
