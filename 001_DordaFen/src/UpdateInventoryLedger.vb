''' <summary>
''' Rebuilds the inventory postings of LedgerMainTBL for a period from the vouchers in
''' TransactionsTBL, as saving each voucher posts them (MainTransaction2.PostInventoryLedger):
''' one "Inventory" row per voucher with the cost of its goods (MTotalCost of the lines that are
''' not SERVICES), a debit for stock coming in, a credit for stock going out, and for a stock
''' transfer also the debit at the receiving branch. The period's old inventory rows of those
''' voucher types are removed first, all in one transaction.
''' </summary>
Public Class UpdateInventoryLedger

    Private ReadOnly DrTypes As String() = {"Purchase", "Sales Return", "Stock Adjustment IN", "Opening Stock", "Physical Stock"}
    Private ReadOnly CrTypes As String() = {"Sales", "Purchase Return", "Stock Adjustment OUT", "Stock Transfer"}

    Private Sub UpdateInventoryLedger_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FromDate.Value = New Date(Date.Today.Year, 1, 1)
        ToDate.Value = Date.Today
    End Sub

    Private Sub UpdateBtn_Click(sender As Object, e As EventArgs) Handles UpdateBtn.Click
        ' Postings are made only where the company posts inventory (CompanyTBL setting).
        If MdiMainFrm.InventoryLedgerPostingTextBox.Text <> "Enable" Then
            MsgBox("Inventory ledger posting is not enabled for this company.")
            Exit Sub
        End If
        Dim Types As String() = DrTypes.Concat(CrTypes).ToArray()
        Dim TypeList As String = "'" & String.Join("', '", Types) & "'"
        Dim Lines As New DataTable
        Dim Posted As Integer = 0
        Using con As New SqlClient.SqlConnection(Form1.DTConText.Text)
            Dim cmd As SqlClient.SqlCommand = con.CreateCommand
            cmd.CommandText = "SELECT MVoucherName, MVoucherType, MBranch, MInvNo, MDate, MParty, MUser, MReference, MDestinationBranch, MProjectRef, MModeOfItem, MTotalCost FROM TransactionsTBL WHERE MDate >= @From AND MDate <= @To AND MVoucherType IN (" & TypeList & ") ORDER BY MBranch, MVoucherName, MInvNo"
            cmd.Parameters.Add("@From", SqlDbType.Date).Value = FromDate.Value.Date
            cmd.Parameters.Add("@To", SqlDbType.Date).Value = ToDate.Value.Date
            Dim da As New SqlClient.SqlDataAdapter(cmd)
            da.Fill(Lines)

            ' One entry per voucher: its first line gives the heading values, goods lines add their cost.
            Dim Vouchers As New Dictionary(Of String, DataRow)
            Dim Values As New Dictionary(Of String, Decimal)
            For Each r As DataRow In Lines.Rows
                Dim Key As String = r("MBranch") & "|" & r("MVoucherName") & "|" & r("MInvNo")
                If Not Vouchers.ContainsKey(Key) Then
                    Vouchers.Add(Key, r)
                    Values.Add(Key, 0D)
                End If
                If Convert.ToString(r("MModeOfItem")).Trim().ToUpper() <> "SERVICES" AndAlso Not IsDBNull(r("MTotalCost")) Then
                    Values(Key) += CDec(r("MTotalCost"))
                End If
            Next

            con.Open()
            Using tx As SqlClient.SqlTransaction = con.BeginTransaction()
                cmd = New SqlClient.SqlCommand("DELETE FROM LedgerMainTBL WHERE LedLedgerName = 'Inventory' AND LedDate >= @From AND LedDate <= @To AND LedVoucherType IN (" & TypeList & ")", con, tx)
                cmd.Parameters.Add("@From", SqlDbType.Date).Value = FromDate.Value.Date
                cmd.Parameters.Add("@To", SqlDbType.Date).Value = ToDate.Value.Date
                cmd.ExecuteNonQuery()

                For Each Key As String In Vouchers.Keys
                    Dim v As DataRow = Vouchers(Key)
                    Dim VType As String = Convert.ToString(v("MVoucherType"))
                    Dim Dr As Decimal = If(DrTypes.Contains(VType), Values(Key), 0D)
                    Dim Cr As Decimal = If(CrTypes.Contains(VType), Values(Key), 0D)
                    Post(con, tx, v, Convert.ToString(v("MBranch")), Dr, Cr, False)
                    Posted += 1
                    If VType = "Stock Transfer" Then
                        Post(con, tx, v, Convert.ToString(v("MDestinationBranch")), Values(Key), 0D, True)
                        Posted += 1
                    End If
                Next
                tx.Commit()
            End Using
        End Using
        StatusLbl.Text = Posted & " inventory postings for " & Lines.Rows.Count & " voucher lines."
        MsgBox("Inventory ledger updated.")
    End Sub

    ' The same row MainTransaction2 posts; the receiving side of a transfer also names both branches.
    Private Sub Post(con As SqlClient.SqlConnection, tx As SqlClient.SqlTransaction, v As DataRow, Branch As String, Dr As Decimal, Cr As Decimal, Receiving As Boolean)
        Dim cmd As New SqlClient.SqlCommand("INSERT INTO LedgerMainTBL (LedVoucherName, LedVoucherType, LedBranch, LedDate, LedVoucherNumber, LedSNo, LedLedgerName, LedDr, LedCr, LedBalance, LedNarration, LedInwords, LedGroup, LedUnder, LedSettledAmt, LedBalanceAmt, LedStatus, LedUser, LedBank, LedChqNo, LedChqDate, LedIdendify, Ledger2, SourceBranch, DestinationBranch, ProjectOrWIPRef) VALUES (@VoucherName, @VoucherType, @Branch, @Date, @VoucherNumber, 0, 'Inventory', @Dr, @Cr, 0, 'Nill', @Inwords, 'Current Assets', 'Current Assets', 0, 0, '0', @User, '', @ChqNo, @Date, 'NormalAccounts', @Ledger2, @SourceBranch, @DestinationBranch, @ProjectRef)", con, tx)
        With cmd.Parameters
            .Add("@VoucherName", SqlDbType.VarChar).Value = v("MVoucherName")
            .Add("@VoucherType", SqlDbType.VarChar).Value = v("MVoucherType")
            .Add("@Branch", SqlDbType.VarChar).Value = Branch
            .Add("@Date", SqlDbType.Date).Value = v("MDate")
            .Add("@VoucherNumber", SqlDbType.Int).Value = v("MInvNo")
            .Add("@Dr", SqlDbType.Money).Value = Dr
            .Add("@Cr", SqlDbType.Money).Value = Cr
            .Add("@Inwords", SqlDbType.VarChar).Value = ""
            .Add("@User", SqlDbType.VarChar).Value = v("MUser")
            .Add("@ChqNo", SqlDbType.VarChar).Value = v("MReference")
            .Add("@Ledger2", SqlDbType.VarChar).Value = v("MParty")
            .Add("@SourceBranch", SqlDbType.VarChar).Value = If(Receiving, v("MBranch"), DBNull.Value)
            .Add("@DestinationBranch", SqlDbType.VarChar).Value = If(Receiving, CObj(Branch), DBNull.Value)
            .Add("@ProjectRef", SqlDbType.VarChar).Value = v("MProjectRef")
        End With
        cmd.ExecuteNonQuery()
    End Sub
End Class
