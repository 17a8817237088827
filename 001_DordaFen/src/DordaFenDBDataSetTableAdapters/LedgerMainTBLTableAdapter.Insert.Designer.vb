Namespace DordaFenDBDataSetTableAdapters
    
    Partial Public Class LedgerMainTBLTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal LedVoucherName As String,  _
                    ByVal LedVoucherType As String,  _
                    ByVal LedBranch As String,  _
                    ByVal LedDate As Global.System.Nullable(Of Date),  _
                    ByVal LedVoucherNumber As Global.System.Nullable(Of Integer),  _
                    ByVal LedSNo As Global.System.Nullable(Of Integer),  _
                    ByVal LedLedgerName As String,  _
                    ByVal LedDr As Global.System.Nullable(Of Decimal),  _
                    ByVal LedCr As Global.System.Nullable(Of Decimal),  _
                    ByVal LedBalance As Global.System.Nullable(Of Decimal),  _
                    ByVal LedNarration As String,  _
                    ByVal LedInwords As String,  _
                    ByVal LedGroup As String,  _
                    ByVal LedUnder As String,  _
                    ByVal LedSettledAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal LedBalanceAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal LedStatus As String,  _
                    ByVal LedUser As String,  _
                    ByVal LedBank As String,  _
                    ByVal LedChqNo As String,  _
                    ByVal LedChqDate As Global.System.Nullable(Of Date),  _
                    ByVal LedReconDate As Global.System.Nullable(Of Date),  _
                    ByVal LedReconStatus As String,  _
                    ByVal LedReconDescription As String,  _
                    ByVal LedIdendify As String,  _
                    ByVal Ledger2 As String,  _
                    ByVal SettledVoucher As String,  _
                    ByVal SettledVoucherNo As Global.System.Nullable(Of Integer),  _
                    ByVal LedEmployee As String,  _
                    ByVal LedOverdueDays As Global.System.Nullable(Of Integer),  _
                    ByVal LedDueDate As Global.System.Nullable(Of Date),  _
                    ByVal DestinationBranch As String,  _
                    ByVal SourceBranch As String,  _
                    ByVal ProjectOrWIPRef As String) As Integer
            If (LedVoucherName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(LedVoucherName, String)
            End If
            If (LedVoucherType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(LedVoucherType, String)
            End If
            If (LedBranch Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(LedBranch, String)
            End If
            If (LedDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(LedDate.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (LedVoucherNumber.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(LedVoucherNumber.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (LedSNo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(LedSNo.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (LedLedgerName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(LedLedgerName, String)
            End If
            If (LedDr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(LedDr.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (LedCr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(LedCr.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (LedBalance.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(LedBalance.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (LedNarration Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(LedNarration, String)
            End If
            If (LedInwords Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(LedInwords, String)
            End If
            If (LedGroup Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(LedGroup, String)
            End If
            If (LedUnder Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(LedUnder, String)
            End If
            If (LedSettledAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(LedSettledAmt.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (LedBalanceAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(LedBalanceAmt.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (LedStatus Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(LedStatus, String)
            End If
            If (LedUser Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(LedUser, String)
            End If
            If (LedBank Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(LedBank, String)
            End If
            If (LedChqNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(LedChqNo, String)
            End If
            If (LedChqDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(LedChqDate.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (LedReconDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(LedReconDate.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (LedReconStatus Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(LedReconStatus, String)
            End If
            If (LedReconDescription Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(LedReconDescription, String)
            End If
            If (LedIdendify Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(LedIdendify, String)
            End If
            If (Ledger2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Ledger2, String)
            End If
            If (SettledVoucher Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(SettledVoucher, String)
            End If
            If (SettledVoucherNo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(SettledVoucherNo.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (LedEmployee Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(LedEmployee, String)
            End If
            If (LedOverdueDays.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(LedOverdueDays.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (LedDueDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(LedDueDate.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (DestinationBranch Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(DestinationBranch, String)
            End If
            If (SourceBranch Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(SourceBranch, String)
            End If
            If (ProjectOrWIPRef Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(ProjectOrWIPRef, String)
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
