' Deletes every record tied to one voucher from six tables: TransactionsTBL, TransactionSingleTBL,
' LedgerMainTBL, LedgerVoucherTBL, ProfitMarginTBL and TaxSummaryTBL. The voucher is identified by
' the text of vcnotxt, BranchCombo and VouchersCmb. On load, the form fills its voucher settings
' and branch tables. Load and the delete handler both take their connection string from
' Form1.DTConText, so they work against the same database. Each delete has its own connection and
' command pair, kept as form fields and reused on every click.
Imports System.Data.SqlClient

Public Class FourceDeleteTransactions
    ''' <summary>
    ''' Each command is replaced by CreateCommand on every click. Because of this, the parameters
    ''' added by AddWithValue never pile up from an earlier click.
    ''' </summary>
    Dim con As New SqlConnection
    Dim cmd As New SqlCommand
    Dim con3 As New SqlConnection
    Dim cmd3 As New SqlCommand
    Dim con1 As New SqlConnection
    Dim cmd1 As New SqlCommand
    Dim con2 As New SqlConnection
    Dim cmd2 As New SqlCommand
    Dim ExtraAccCon As New SqlConnection
    Dim ExtraAccCmd As New SqlCommand
    Dim connectionPMargin As New SqlConnection
    Dim cmdPMargin As New SqlCommand
    Dim conTXSdel As New SqlConnection
    Dim cmdTXSdel As New SqlCommand
    ''' <summary>
    ''' The adapters are pointed at the Form1 connection string before Fill. Without this, they
    ''' would use whatever connection string they were built with.
    ''' </summary>
    Private Sub FourceDeleteTransactions_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.VoucherSettingTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.VoucherSettingTBLTableAdapter.Fill(Me.DordaFenDBDataSet.VoucherSettingTBL)
        Me.BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)

    End Sub

    Private Sub delbtn_Click(sender As Object, e As EventArgs) Handles delbtn.Click
        ' Only the voucher number is checked for emptiness. The branch and voucher name texts are
        ' passed to the queries as they are, even when empty.
        If vcnotxt.Text <> "" Then
            ' Connections opened inside this block join the ambient transaction. If the block is
            ' left before Complete is reached, disposing the scope undoes every delete already
            ' run.
            Using scope As New System.Transactions.TransactionScope()

            ' In TransactionsTBL, Stock Transfer rows are matched on MTransactionBranch, and all
            ' other voucher names on MBranch. For example, "Stock Transfer" with branch B removes
            ' rows whose MTransactionBranch is B, whatever their MBranch holds.
            If VouchersCmb.Text = "Stock Transfer" Then
                ' Adding Persist Security Info=True keeps security-sensitive parts of the
                ' connection string, such as a password, readable in ConnectionString after the
                ' connection opens.
                con3.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
                If con3.State = ConnectionState.Open Then
                    con3.Close()
                End If
                con3.Open()
                cmd3 = con3.CreateCommand
                cmd3.CommandType = CommandType.Text
                cmd3.CommandText = "delete FROM TransactionsTBL where MInvNo = @VcNo and MTransactionBranch = @Branch and MVoucherName = @VcName"
                cmd3.Parameters.AddWithValue("@VcNo", vcnotxt.Text)
                cmd3.Parameters.AddWithValue("@Branch", BranchCombo.Text)
                cmd3.Parameters.AddWithValue("@VcName", VouchersCmb.Text)
                ' ExecuteNonQuery returns a row count, but it is discarded. A voucher that matches
                ' no rows still counts as a success and ends with "Deleted".
                cmd3.ExecuteNonQuery()
                con3.Close()
            Else
                con.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()
                cmd = con.CreateCommand
                cmd.CommandType = CommandType.Text
                ' This branch differs from the Stock Transfer one only in the branch column it
                ' compares.
                cmd.CommandText = "delete FROM TransactionsTBL where MInvNo = @VcNo and MBranch = @Branch and MVoucherName = @VcName"
                cmd.Parameters.AddWithValue("@VcNo", vcnotxt.Text)
                cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
                cmd.Parameters.AddWithValue("@VcName", VouchersCmb.Text)
                cmd.ExecuteNonQuery()
                con.Close()
            End If

            ' Each delete runs on its own connection inside one transaction scope. An exception in a
            ' later step rolls back the earlier deletes, skips the rest and shows no message.
            con1.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
            If con1.State = ConnectionState.Open Then
                con1.Close()
            End If
            con1.Open()
            cmd1 = con1.CreateCommand
            cmd1.CommandType = CommandType.Text
            ' TransactionSingleTBL is always matched on MSBranch, including for Stock Transfer
            ' vouchers. So its rows go with the voucher's MSBranch, not a transaction branch.
            cmd1.CommandText = "delete FROM TransactionSingleTBL where MSInvNo = @VcNo and MSBranch = @Branch and MSVoucherName = @VcName"
            cmd1.Parameters.AddWithValue("@VcNo", vcnotxt.Text)
            cmd1.Parameters.AddWithValue("@Branch", BranchCombo.Text)
            cmd1.Parameters.AddWithValue("@VcName", VouchersCmb.Text)
            cmd1.ExecuteNonQuery()
            con1.Close()

            con2.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
            If con2.State = ConnectionState.Open Then
                con2.Close()
            End If
            con2.Open()
            cmd2 = con2.CreateCommand
            cmd2.CommandType = CommandType.Text
            ' Ledger rows are matched on the same three values, here under their Led-prefixed
            ' column names.
            cmd2.CommandText = "delete FROM LedgerMainTBL where LedVoucherNumber = @VcNo and LedBranch = @Branch and LedVoucherName = @VcName"
            cmd2.Parameters.AddWithValue("@VcNo", vcnotxt.Text)
            cmd2.Parameters.AddWithValue("@Branch", BranchCombo.Text)
            cmd2.Parameters.AddWithValue("@VcName", VouchersCmb.Text)
            cmd2.ExecuteNonQuery()
            con2.Close()

            'additional Account
            ExtraAccCon.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
            If ExtraAccCon.State = ConnectionState.Open Then
                ExtraAccCon.Close()
            End If
            ExtraAccCon.Open()
            ExtraAccCmd = ExtraAccCon.CreateCommand
            ExtraAccCmd.CommandType = CommandType.Text
            ' Rows in the additional-account ledger table use LedSin-prefixed columns for the same
            ' voucher number, branch and name.
            ExtraAccCmd.CommandText = "delete FROM LedgerVoucherTBL where LedSinVoucherNo = @VcNo and LedSinBranch = @Branch and LedSinVoucherName = @VcName"
            ExtraAccCmd.Parameters.AddWithValue("@VcNo", vcnotxt.Text)
            ExtraAccCmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
            ExtraAccCmd.Parameters.AddWithValue("@VcName", VouchersCmb.Text)
            ExtraAccCmd.ExecuteNonQuery()
            ExtraAccCon.Close()

            'profit margin delete
            connectionPMargin.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
            If connectionPMargin.State = ConnectionState.Open Then
                connectionPMargin.Close()
            End If
            connectionPMargin.Open()
            cmdPMargin = connectionPMargin.CreateCommand
            cmdPMargin.CommandType = CommandType.Text
            ' Profit margin rows are tied to the voucher through the PM-prefixed columns.
            cmdPMargin.CommandText = "delete FROM ProfitMarginTBL where PMVcNo = @VcNo and PMBranch = @Branch and PMVcName = @VcName"
            cmdPMargin.Parameters.AddWithValue("@VcNo", vcnotxt.Text)
            cmdPMargin.Parameters.AddWithValue("@Branch", BranchCombo.Text)
            cmdPMargin.Parameters.AddWithValue("@VcName", VouchersCmb.Text)
            cmdPMargin.ExecuteNonQuery()
            connectionPMargin.Close()

            'Tax summary delete
            conTXSdel.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
            If conTXSdel.State = ConnectionState.Open Then
                conTXSdel.Close()
            End If
            conTXSdel.Open()
            cmdTXSdel = conTXSdel.CreateCommand
            cmdTXSdel.CommandType = CommandType.Text
            ' This tax summary delete is the last step. Only if it succeeds is the scope marked
            ' complete.
            cmdTXSdel.CommandText = "delete FROM TaxSummaryTBL where TSVoucherNo = @VcNo and TSBranch = @Branch and TSVoucherName = @VcName"
            cmdTXSdel.Parameters.AddWithValue("@VcNo", vcnotxt.Text)
            cmdTXSdel.Parameters.AddWithValue("@Branch", BranchCombo.Text)
            cmdTXSdel.Parameters.AddWithValue("@VcName", VouchersCmb.Text)
            cmdTXSdel.ExecuteNonQuery()
            conTXSdel.Close()
            ' Complete only flags the work as successful. The commit itself happens when End Using
            ' disposes the scope, after all six deletes have run.
            scope.Complete()
            End Using

            ' This line is reached only after the scope has been disposed, so the message follows
            ' the commit.
            MsgBox("Deleted")
        Else
            ' An empty voucher number stops the handler before any connection is opened, so
            ' nothing is deleted.
            MsgBox("Empty Voucher Number")
        End If
    End Sub


End Class
