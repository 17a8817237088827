' What SQL Server does for the program and its replacement (stubs/SqlServer) does too, seen
' through the program's screens: '' into a number column, master's list of databases, a day's vouchers.
Public Class SqlReplacementTests

    ' J10: Tools > Reminders > New: the dialog sends an empty voucher number, which saves as 0.
    <Fact>
    Public Sub NewReminderSavesWithEmptyVoucherNumberAsZero()
        Dim note = "Reminder " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim main = MainWindow.Open()
        If Not main.Visible Then main = MainWindow.Open()
        main.RemindersToolStripMenuItem.PerformClick()
        Pump(1)
        Global.DordaFen.My.MyProject.Forms.Reminders.NewBtn.PerformClick()
        Pump(0.5)
        Dim frm = Global.DordaFen.My.MyProject.Forms.NewReminder
        frm.RemDescription.Text = note
        frm.AddBtn.PerformClick()
        Pump(0.5)
        Assert.Equal({0}, VTable("SELECT RemVoucherNumber FROM Reminder WHERE RemNote = @p0", note).Rows.Cast(Of DataRow)().Select(Function(r) CInt(r(0))))
    End Sub

    ' A1: Form1's connection panel (shown when the server setting fails) finds the server's databases.
    <Fact>
    Public Sub FindDatabasesListsTheCompanyDatabase()
        Dim setting = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ServerName.dll")
        Dim saved = IO.File.ReadAllText(setting)
        Dim forms = Global.DordaFen.My.MyProject.Forms
        forms.Form1 = Nothing
        CatchMessages()
        Try
            IO.File.WriteAllText(setting, "127.0.0.1,1")
            Dim frm = forms.Form1
            frm.Show()
            Assert.True(Pump(30, Function() frm.GroupBox4.Visible AndAlso Messages.Count > 0))
            Messages.Clear()
            Dim prop = Function(n As String) frm.GetType().GetProperty(n, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(frm)
            CType(prop("cmbServers"), ComboBox).Text = New SqlConnectionStringBuilder(ConnectionString).DataSource
            frm.txtPassword.Text = "x"
            CType(prop("btnFindDatabases"), Button).PerformClick()
            Pump(1)
            Assert.Empty(Messages)
            Assert.Contains("DordaFenDB", CType(prop("cmbDatabases"), ComboBox).Items.Cast(Of String)())
        Finally
            IO.File.WriteAllText(setting, saved)
            forms.Form1.Dispose()
            forms.Form1 = Nothing
        End Try
    End Sub

    ' C1 for a day's work: 40 sales vouchers of two lines, each entered on Transactions > Sales opened anew
    ' and saved with the print mode a new branch gets, Show Print Preview (Save Without Print empties the pools).
    <Fact>
    Public Sub FortySalesVouchersSaveInOneSession()
        Dim item1 = NewItem(40, 100), item2 = NewItem(10, 25)
        StockIn(item1, 40)
        StockIn(item2, 40)
        Dim party = NewParty("Customer")
        OpenVoucher(Function(m) m.SalesToolStripMenuItem, "Sales").Close()
        Pump(0.5)
        Dim forms = Global.DordaFen.My.MyProject.Forms
        VExec("UPDATE VoucherSettingTBL SET PrintMode = 'Show Print Preview' WHERE VoucherName = 'Sales' AND VoucherBranch = @p0", Branch)
        Try
            For k = 1 To 40
                forms.MdiMainFrm.SalesToolStripMenuItem.PerformClick()
                Dim frm = forms.MainTransaction2
                Pump(5, Function() frm.VoucherSettingTBLDataGridView.CurrentRow IsNot Nothing AndAlso CStr(frm.VoucherSettingTBLDataGridView.CurrentRow.Cells(2).Value) = "Sales")
                Pump(0.5)
                AddLine(frm, item1, 1)
                AddLine(frm, item2, 1)
                frm.PartyMain.Text = party
                SaveVoucher(frm)
                forms.InvoiceFrm.Close()
                frm.Close()
                Pump(0.5)
                Assert.Equal(k, SavedHeads("Sales", party).Rows.Count)
            Next
        Finally
            VExec("UPDATE VoucherSettingTBL SET PrintMode = 'Save Without Print' WHERE VoucherName = 'Sales' AND VoucherBranch = @p0", Branch)
        End Try
    End Sub
End Class
