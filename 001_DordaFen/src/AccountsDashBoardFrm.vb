''' <summary>
''' Financial status of the current branch up to a date: the debit, credit and balance of every
''' ledger type (Cash, Bank, Customer = receivables, Supplier = payables, ...) summed from
''' LedgerMainTBL, each posting taking its ledger's type from LedgerHeadTbl. Choosing a type lists
''' its ledgers with their balances.
''' </summary>
Public Class AccountsDashBoardFrm

    ''' <summary>
    ''' One row per ledger with its type, debit and credit totals. Each refresh replaces it, and
    ''' choosing a type filters it for LedgerGrid.
    ''' </summary>
    Private Ledgers As New DataTable

    Private Sub AccountsDashBoardFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        AsOnDate.Value = Date.Today
        RefreshBtn_Click(sender, e)
    End Sub

    Private Sub RefreshBtn_Click(sender As Object, e As EventArgs) Handles RefreshBtn.Click
        ' A new table each time lets the Balance expression column be added again without a
        ' duplicate-name error.
        Ledgers = New DataTable
        Using con As New SqlClient.SqlConnection(Form1.DTConText.Text)
            Dim cmd As SqlClient.SqlCommand = con.CreateCommand
            ' The LEFT JOIN keeps postings whose ledger has no head row; they fall under 'Others'.
            ' Postings dated on the as-on day are included.
            cmd.CommandText = "SELECT ISNULL(h.LedLedgerType, 'Others') AS LedgerType, m.LedLedgerName AS Ledger, SUM(ISNULL(m.LedDr, 0)) AS Debit, SUM(ISNULL(m.LedCr, 0)) AS Credit FROM LedgerMainTBL m LEFT JOIN LedgerHeadTbl h ON h.LedName = m.LedLedgerName WHERE m.LedBranch = @Branch AND m.LedDate <= @AsOn GROUP BY h.LedLedgerType, m.LedLedgerName ORDER BY m.LedLedgerName"
            cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
            cmd.Parameters.Add("@AsOn", SqlDbType.Date).Value = AsOnDate.Value.Date
            Dim da As New SqlClient.SqlDataAdapter(cmd)
            da.Fill(Ledgers)
        End Using
        Ledgers.Columns.Add("Balance", GetType(Decimal), "Debit - Credit")

        Dim Types As New DataTable
        Types.Columns.Add("LedgerType", GetType(String))
        Types.Columns.Add("Debit", GetType(Decimal))
        Types.Columns.Add("Credit", GetType(Decimal))
        Types.Columns.Add("Balance", GetType(Decimal), "Debit - Credit")
        For Each r As DataRow In Ledgers.Rows
            ' The type total is looked up by name, with single quotes doubled so the filter stays
            ' a valid literal.
            Dim t As DataRow = Types.Select("LedgerType = '" & Convert.ToString(r("LedgerType")).Replace("'", "''") & "'").FirstOrDefault()
            If t Is Nothing Then
                t = Types.Rows.Add(r("LedgerType"), 0D, 0D)
            End If
            ' For example, Cash ledgers at 300/100 and 200/50 give Debit 500, Credit 150, Balance
            ' 350.
            t("Debit") = CDec(t("Debit")) + CDec(r("Debit"))
            t("Credit") = CDec(t("Credit")) + CDec(r("Credit"))
        Next
        TypeGrid.DataSource = Types
        LedgerGrid.DataSource = Nothing
    End Sub

    Private Sub TypeGrid_SelectionChanged(sender As Object, e As EventArgs) Handles TypeGrid.SelectionChanged
        ' There is no current row while the grid is empty.
        If TypeGrid.CurrentRow Is Nothing Then Exit Sub
        Dim View As New DataView(Ledgers)
        View.RowFilter = "LedgerType = '" & Convert.ToString(TypeGrid.CurrentRow.Cells("LedgerType").Value).Replace("'", "''") & "'"
        LedgerGrid.DataSource = View
        LedgerGrid.Columns("LedgerType").Visible = False
    End Sub
End Class
