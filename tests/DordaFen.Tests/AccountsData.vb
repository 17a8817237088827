' Rows the accounting vouchers and statements need besides TestData's company: one voucher setting
' and one permission row per voucher title (as NewBranch and the user screen would have made them),
' and ledgers with unique names. Also reads posted rows back for the tests.
Public Module AccountsData
    Private ReadOnly Titles As String()() = {
        New String() {"Journal", "Journal"}, New String() {"Contra", "Contra"}, New String() {"Opening", "Opening"},
        New String() {"Receipt", "Receipt"}, New String() {"Payment", "Payment"},
        New String() {"Receipt (Customers)", "Receipt"}, New String() {"Payment (Suppliers)", "Payment"},
        New String() {"Journal Advanced", "JournalAdv"}}

    Private seeded As Boolean

    Public Sub EnsureVoucherSettings()
        ' The main window opens the Sales voucher at start, which needs the sales settings too.
        VoucherData.EnsureVoucherTitles()
        If seeded Then Return
        ' The company's number format is a .NET format string ("n3"), as BasicSettings writes it.
        Exec("UPDATE CompanyTBL SET ComDesimalPls = 'n3' WHERE ComDesimalPls = '3'")
        For Each t In Titles
            Exec("IF NOT EXISTS (SELECT 1 FROM VoucherSettingTBL WHERE VoucherName = @p0 AND VoucherBranch = @p2) INSERT INTO VoucherSettingTBL (VoucherName, VoucherType, VoucherBranch, PrintMode, LastINVNo, VoucherHead, WSearchLastPCost, WSearchAvgCost, WSearchLandedCost) VALUES (@p0, @p1, @p2, 'Save Without Print', '0', @p0, '0', '0', '0')", t(0), t(1), Branch)
            ' The first start's update leaves the Journal's print mode empty; its options screen sets it.
            Exec("UPDATE VoucherSettingTBL SET PrintMode = 'Save Without Print' WHERE VoucherName = @p0 AND VoucherBranch = @p1 AND PrintMode IS NULL", t(0), Branch)
            Exec("IF NOT EXISTS (SELECT 1 FROM UsrPrmiss WHERE PerUserName = @p0 AND PVoucher = @p1) INSERT INTO UsrPrmiss (PerUserName, PVoucher, PView, PNew, PEdit, PDelete, PViewPrevious, PPrint, POptions, PImport, PAttach, PExtraAcc, PShowProfit, PBillWiseSettle, PDateEdit, PItemDiscPer, PItemDiscAmt, PBillDiscAmt, PBillDiscPer) VALUES (@p0, @p1, 'Allow', 'Allow', 'Allow', 'Allow', 'Allow', 'Allow', 'Allow', 'Allow', 'Allow', 'Allow', 'Allow', 'Allow', 'Allow', 'Allow', 'Allow', 'Allow', 'Allow')", User, t(0))
        Next
        seeded = True
    End Sub

    ' A ledger with a unique name; returns the name.
    Public Function NewLedger(prefix As String, ledgerType As String, under As String, Optional specific As String = "") As String
        Dim name = prefix & " " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Exec("INSERT INTO LedgerHeadTbl (LedName, LedLedgerType, LedgerUnder, LedAccountSpecific, LedAct, LedStatementLockStatus) VALUES (@p0, @p1, @p2, @p3, 'Active', '')", name, ledgerType, under, specific)
        Return name
    End Function

    Public Sub Exec(sql As String, ParamArray values As Object())
        Using con As New SqlConnection(ConnectionString), cmd As New SqlCommand(sql, con)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            con.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Function Table(sql As String, ParamArray values As Object()) As DataTable
        Using con As New SqlConnection(ConnectionString), cmd As New SqlCommand(sql, con)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Dim t As New DataTable()
            Using da As New SqlDataAdapter(cmd)
                da.Fill(t)
            End Using
            Return t
        End Using
    End Function
End Module
