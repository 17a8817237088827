' L9: Administration > Clear Transactions (ClearDataFrm). It empties every transaction
' table by design; the other classes make their own rows each time, so none relies on rows kept.
Public Class ClearDataTests

    ' The button stays disabled until the default admin password is typed; then it clears the
    ' form's transaction tables and leaves the masters.
    <Fact>
    Public Sub L9_TransactionsAreClearedAfterTheDefaultAdminPassword()
        Dim main = ReportsData.OpenMain()
        Dim party = NewParty("Customer")
        Dim no = ReportsData.AddBill("Sales", "Sales", party, ReportsData.Unique("Item"), Date.Today, 1D, 10D, 0D, 5D)
        ReportsData.AddLedgerLine("Sales", "Sales", no, Date.Today, party, 10D, 0D)
        main.ClearTransactionsToolStripMenuItem.PerformClick()
        Dim frm = Global.DordaFen.My.MyProject.Forms.ClearDataFrm
        Pump(1)
        frm.TextBox2.Text = "wrong"
        Assert.False(frm.Button1.Enabled)
        frm.TextBox2.Text = "admin"
        frm.Button1.PerformClick()
        Pump(0.5)
        For Each t In {"TransactionsTBL", "TransactionSingleTBL", "LedgerMainTBL", "LedgerVoucherTBL", "BVSettle", "BatchHead"}
            Assert.Equal(0, CInt(ReportsData.Scalar("SELECT COUNT(*) FROM " & t)))
        Next
        Assert.Equal(1, CInt(ReportsData.Scalar("SELECT COUNT(*) FROM LedgerHeadTbl WHERE LedName = @p", "@p", party)))
        frm.Button4.PerformClick()
        Pump(0.3)
        Assert.False(frm.Visible)
    End Sub
End Class
