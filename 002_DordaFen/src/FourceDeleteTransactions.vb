' A form that force-deletes one voucher, or a range of voucher numbers, for the branch and voucher
' name picked in its combos, and logs each deletion. Load fills the branch and voucher-setting
' tables of the dataset. The single-delete button and the range timer both put a number into
' vcnotxt and call DeleteVC. DeleteVC removes the matching rows from six tables in one
' transaction, then calls PostActivityMonitor. NoteLBL holds the mode: 1 for single, 2 for range,
' and it decides which path shows the "Deleted" message.
Imports System.Data.SqlClient

Namespace Global.DordaFen
Public Class FourceDeleteTransactions
    ''' <summary>
    ''' Each command field is replaced by a new command from con.CreateCommand on every DeleteVC
    ''' call, so parameters never build up between calls.
    ''' </summary>
    Dim con As New SqlConnection
    Dim cmd As New SqlCommand
    Dim cmd3 As New SqlCommand
    Dim cmd1 As New SqlCommand
    Dim cmd2 As New SqlCommand
    Dim ExtraAccCmd As New SqlCommand
    Dim cmdPMargin As New SqlCommand
    Dim cmdTXSdel As New SqlCommand
    Private Sub FourceDeleteTransactions_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each adapter gets its connection string before Fill, because Fill runs on the adapter's
        ' own connection.
        Me.VoucherSettingTBLTableAdapter.Connection.ConnectionString() = Form1.DTConText.Text

        Me.VoucherSettingTBLTableAdapter.Fill(Me.DordaFenDBDataSet.VoucherSettingTBL)

        Me.BranchHeadTblTableAdapter.Connection.ConnectionString() = Form1.DTConText.Text
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)

    End Sub

    Private Sub delbtn_Click(sender As Object, e As EventArgs) Handles delbtn.Click
        ' Single mode; DeleteVC shows its own message only when this is 1.
        NoteLBL.Text = 1
        If vcnotxt.Text <> "" Then
            DeleteVC()
        Else
            MsgBox("Empty Voucher Number")
        End If
    End Sub

    ''' <summary>
    ''' Each table is cleared by voucher number plus the branch and voucher names as shown in the
    ''' combos. The deletes run in one transaction on one connection, so if a later one throws,
    ''' the earlier deletes are rolled back and no activity row is written. A number that matches
    ''' no rows is still logged and reported as "Deleted".
    ''' </summary>
    Private Function DeleteVC() As String
        ' PostActivityMonitor builds its connection from MdiMainFrm.DTConText instead of Form1's.
        con.ConnectionString = Form1.DTConText.Text + ";" + "Persist Security Info=True"
        con.Open()
        ' Every command below gets tx, because SqlClient refuses to run a command without it while
        ' the connection has a pending local transaction.
        Dim tx As SqlTransaction = con.BeginTransaction()
        Try
        ' Stock Transfer rows are matched on MTransactionBranch; every other voucher name is
        ' matched on MBranch. The remaining five tables always use their one branch column.
        If VouchersCmb.Text = "Stock Transfer" Then
            cmd3 = con.CreateCommand
            cmd3.Transaction = tx
            cmd3.CommandType = CommandType.Text
            cmd3.CommandText = "delete FROM TransactionsTBL where MInvNo = @VcNo and MTransactionBranch = @Branch and MVoucherName = @VcName"
            cmd3.Parameters.AddWithValue("@VcNo", vcnotxt.Text)
            cmd3.Parameters.AddWithValue("@Branch", BranchCombo.Text)
            cmd3.Parameters.AddWithValue("@VcName", VouchersCmb.Text)
            cmd3.ExecuteNonQuery()
        Else
            cmd = con.CreateCommand
            cmd.Transaction = tx
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "delete FROM TransactionsTBL where MInvNo = @VcNo and MBranch = @Branch and MVoucherName = @VcName"
            cmd.Parameters.AddWithValue("@VcNo", vcnotxt.Text)
            cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
            cmd.Parameters.AddWithValue("@VcName", VouchersCmb.Text)
            cmd.ExecuteNonQuery()
        End If

        cmd1 = con.CreateCommand
        cmd1.Transaction = tx
        cmd1.CommandType = CommandType.Text
        cmd1.CommandText = "delete FROM TransactionSingleTBL where MSInvNo = @VcNo and MSBranch = @Branch and MSVoucherName = @VcName"
        cmd1.Parameters.AddWithValue("@VcNo", vcnotxt.Text)
        cmd1.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        cmd1.Parameters.AddWithValue("@VcName", VouchersCmb.Text)
        cmd1.ExecuteNonQuery()


        cmd2 = con.CreateCommand
        cmd2.Transaction = tx
        cmd2.CommandType = CommandType.Text
        cmd2.CommandText = "delete FROM LedgerMainTBL where LedVoucherNumber = @VcNo and LedBranch = @Branch and LedVoucherName = @VcName"
        cmd2.Parameters.AddWithValue("@VcNo", vcnotxt.Text)
        cmd2.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        cmd2.Parameters.AddWithValue("@VcName", VouchersCmb.Text)
        cmd2.ExecuteNonQuery()

        ExtraAccCmd = con.CreateCommand
        ExtraAccCmd.Transaction = tx
        ExtraAccCmd.CommandType = CommandType.Text
        ExtraAccCmd.CommandText = "delete FROM LedgerVoucherTBL where LedSinVoucherNo = @VcNo and LedSinBranch = @Branch and LedSinVoucherName = @VcName"
        ExtraAccCmd.Parameters.AddWithValue("@VcNo", vcnotxt.Text)
        ExtraAccCmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        ExtraAccCmd.Parameters.AddWithValue("@VcName", VouchersCmb.Text)
        ExtraAccCmd.ExecuteNonQuery()

        cmdPMargin = con.CreateCommand
        cmdPMargin.Transaction = tx
        cmdPMargin.CommandType = CommandType.Text
        cmdPMargin.CommandText = "delete FROM ProfitMarginTBL where PMVcNo = @VcNo and PMBranch = @Branch and PMVcName = @VcName"
        cmdPMargin.Parameters.AddWithValue("@VcNo", vcnotxt.Text)
        cmdPMargin.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        cmdPMargin.Parameters.AddWithValue("@VcName", VouchersCmb.Text)
        cmdPMargin.ExecuteNonQuery()


        cmdTXSdel = con.CreateCommand
        cmdTXSdel.Transaction = tx
        cmdTXSdel.CommandType = CommandType.Text
        cmdTXSdel.CommandText = "delete FROM TaxSummaryTBL where TSVoucherNo = @VcNo and TSBranch = @Branch and TSVoucherName = @VcName"
        cmdTXSdel.Parameters.AddWithValue("@VcNo", vcnotxt.Text)
        cmdTXSdel.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        cmdTXSdel.Parameters.AddWithValue("@VcName", VouchersCmb.Text)
        cmdTXSdel.ExecuteNonQuery()
        ' Commit happens only after all six deletes have run without throwing.
        tx.Commit()
        Catch
            ' The rollback and rethrow pass the error to the caller, so the activity log and the
            ' message are skipped. Finally closes con on both paths, which lets the next call open
            ' it again.
            tx.Rollback()
            Throw
        Finally
            con.Close()
        End Try


        ' The log is written only after the commit, on a separate connection, so a failed insert
        ' cannot undo the deletes.
        Call PostActivityMonitor()
        ' In range mode NoteLBL is 2, so the message is left to the timer and shown once at the
        ' end.
        If NoteLBL.Text = 1 Then
            MsgBox("Deleted")
        End If

    End Function

    ''' <summary>
    ''' Writes one activity row. It first stamps the current time into MdiMainFrm's date and time
    ''' pickers, then reads their Text back. The logged date and time strings therefore follow the
    ''' pickers' display format.
    ''' </summary>
    Private Function PostActivityMonitor() As String
        Dim CurrentDateTime As Date = DateTime.Now
        MdiMainFrm.MainDate.Value = CurrentDateTime
        MdiMainFrm.MainTime.Value = CurrentDateTime
        Using connection7 As New SqlClient.SqlConnection(MdiMainFrm.DTConText.Text + ";" + "Persist Security Info=True")
        If connection7.State = ConnectionState.Open Then
            connection7.Close()
        End If

        connection7.Open()
        Using command7 As SqlCommand = New SqlCommand("
    INSERT INTO ActivityMonitor2 (
        AMDate, AMDateTime, AMPCName, AMUser, AMAction,
        AMBranch, AMVCType, AMVCName, AMVCNo, AMNotes
    )
    VALUES (
        @AMDate, @AMDateTime, @AMPCName, @AMUser, @AMAction,
        @AMBranch, @AMVCType, @AMVCName, @AMVCNo, @AMNotes
    )", connection7)
            With command7.Parameters
                .Add("@AMDate", SqlDbType.Date).Value = MdiMainFrm.MainDate.Text
                .Add("@AMDateTime", SqlDbType.VarChar).Value = $"{MdiMainFrm.MainDate.Text} - {MdiMainFrm.MainTime.Text}"
                .Add("@AMPCName", SqlDbType.VarChar).Value = MdiMainFrm.PCNameTxt.Text
                .Add("@AMUser", SqlDbType.VarChar).Value = MdiMainFrm.UserLBL.Text
                .Add("@AMAction", SqlDbType.VarChar).Value = "Delete"
                .Add("@AMBranch", SqlDbType.VarChar).Value = BranchCombo.Text
                .Add("@AMVCType", SqlDbType.VarChar).Value = VouchersCmb.Text
                ' AMVCType and AMVCName both take the voucher combo's text.
                .Add("@AMVCName", SqlDbType.VarChar).Value = VouchersCmb.Text
                .Add("@AMVCNo", SqlDbType.VarChar).Value = vcnotxt.Text
                .Add("@AMNotes", SqlDbType.VarChar).Value = "Force Deleted"
            End With
            ' ExecuteNonQuery returns the number of rows affected, and a single-row insert should
            ' give 1. Any other count only shows "Error"; the deletes are already committed.
            If command7.ExecuteNonQuery <> 1 Then
                MsgBox("Error")
            End If
            connection7.Close()
        End Using
        End Using
    End Function
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Range mode. Timer1 runs the loop one voucher per tick on the UI thread, so the form
        ' stays responsive between deletions.
        NoteLBL.Text = 2
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Each tick deletes the From number, then raises From by one, so From 10 and To 13
        ' deletes 10, 11, 12 and 13. Val turns non-numeric text into 0, so an empty From starts at 0.
        If Val(FromVCno.Text) > Val(ToVcNo.Text) Then
            ' If From starts above To, for example 5 and 3, nothing is deleted and no message is
            ' shown.
            Timer1.Enabled = False
            Exit Sub
        End If
        ' Assigning the Val result turns text such as "007" into "7", and that normalized number
        ' is what the deletes match.
        vcnotxt.Text = Val(FromVCno.Text)
        FromVCno.Text = Val(FromVCno.Text) + 1
        DeleteVC()
        ' The timer stops once the number has passed To, or before deleting if it already has.
        If Val(FromVCno.Text) > Val(ToVcNo.Text) Then
            Timer1.Enabled = False
            MsgBox("Deleted")
        End If
    End Sub
End Class
End Namespace
