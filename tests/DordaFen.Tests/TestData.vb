
' The company as the program makes it: branch "Main" with its CompanyTBL row (basic settings done),
' which only the registration (licence server) would give, then the program's own first-start update
' (UpdateDB -> Update2Frm) writes the default data and user admin/admin; last, every permission of the
' admin that no screen gives set to "Allow" (not the Compulsory Tender / Shift / WIP options, which User
' Accounts writes "Block": the main window reads them for the admin's label at start). Done once per
' database; tests add their own rows besides.
Public Module TestData
    Public Const Branch As String = "Main"
    Public Const User As String = "admin"

    Private ReadOnly PermissionNames As String() = {
        "Access All Branch Transactions Summary",
        "Accounts Groups",
        "Activity Monitor",
        "Add Inventory",
        "Add Invoices",
        "Add Payment",
        "Add Quotation",
        "Add Receipts",
        "Additional Vouchers",
        "Advance Voucher Search",
        "Attach Document",
        "Attach Project Documents",
        "Batch Or Expiry Of Products",
        "Branch Stock",
        "Branches",
        "Business Notes",
        "Category Of Items",
        "Collection Report",
        "Customers",
        "Delete Project",
        "Expiry Report",
        "Item Grouping",
        "Items Or Products",
        "Ledger Tracking",
        "Location Stock",
        "Manufacturers Of Products",
        "Net Profit Analysis",
        "New Project",
        "Price Percentage Settings",
        "Price Updater",
        "Project Notes",
        "Project Print",
        "Project Search",
        "Quick Item Search",
        "Rack Or Product Location",
        "Reminder",
        "Sales Profit Analysis",
        "Show Actual Finished Date",
        "Show All Projects",
        "Show Assigned Persons",
        "Show Balance Amount",
        "Show Collected Amount",
        "Show Completed Projects",
        "Show Cost Price",
        "Show Customer Address",
        "Show End Date",
        "Show Estimated Amount",
        "Show Expenses",
        "Show Finished Percentage",
        "Show Hidden Cost Price On Ctrl G",
        "Show In Progress Projects",
        "Show Incomes",
        "Show Invoiced Amount",
        "Show MRP",
        "Show Net Profit",
        "Show On Hold Projects",
        "Show Pending Projects",
        "Show Profit On Branch Transactions Summary",
        "Show Project Cost",
        "Show Project Location",
        "Show Project Profit",
        "Show Reference",
        "Show Retail Price",
        "Show Returned Projects",
        "Show Sales Profit",
        "Show Sales Return Profit",
        "Show Start Date",
        "Show Status",
        "Show Supervisor",
        "Show Wholesale Price",
        "Statement Of Accounts",
        "Stock Import From Excel",
        "Suppliers",
        "Tax Classifications",
        "Tax Report",
        "Today Payments",
        "Today Purchase",
        "Today Receipts",
        "Today Sales",
        "Unit Conversion",
        "Unit Of Measurement",
        "Update Actual Finished Date",
        "Update Estimated Amount",
        "Update Finished Percentage",
        "Update Project",
        "Update Status",
        "View Inventory",
        "View Invoices",
        "View Payment",
        "View Project Management",
        "View Quotation",
        "View Receipts",
        "Voucher Date Selecton - Login"}

    Private seeded As Boolean

    Public Sub EnsureCompany()
        If seeded Then Return
        Using con As New SqlConnection(ConnectionString)
            con.Open()
            Run(con, "IF NOT EXISTS (SELECT 1 FROM BranchHeadTbl WHERE BranchName = @b) INSERT INTO BranchHeadTbl (BranchName) VALUES (@b)")
            Run(con, "IF NOT EXISTS (SELECT 1 FROM CompanyTBL WHERE ComBranch = @b) INSERT INTO CompanyTBL (ComName, ComBranch, ComSymbol, ComDesimalPls, ComState, ComTaxType, ComFinancialYearStart, ComFinancialYearEnd, CompBasicSettings) VALUES ('Test Company', @b, 'BD', 'n3', 'Capital', 'VAT', '2026-01-01', '2026-12-31', 'Done')")
            Using cmd As New SqlCommand("SELECT DBVer FROM DBverTBL", con)
                If Not "1265".Equals(cmd.ExecuteScalar()) Then RunUpdate()
            End Using
            For Each name In PermissionNames
                Using cmd As New SqlCommand("IF NOT EXISTS (SELECT 1 FROM UsrPrmiss WHERE PerUserName = @u AND PVoucher = @p) INSERT INTO UsrPrmiss (PerUserName, PVoucher, PView, PNew, PEdit, PDelete, PViewPrevious, PPrint, POptions, PImport, PAttach, PExtraAcc, PShowProfit, PBillWiseSettle, PDateEdit, PItemDiscPer, PItemDiscAmt, PBillDiscAmt, PBillDiscPer) VALUES (@u, @p, 'Allow', 'Allow', 'Allow', 'Allow', 'Allow', 'Allow', 'Allow', 'Allow', 'Allow', 'Allow', 'Allow', 'Allow', 'Allow', 'Allow', 'Allow', 'Allow', 'Allow')", con)
                    cmd.Parameters.AddWithValue("@u", User)
                    cmd.Parameters.AddWithValue("@p", name)
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
        seeded = True
    End Sub

    ' Administration > Update DB as at a first start: Update DB hands on to Update2Frm, which writes
    ' the default data and the version, then restarts the program (set aside here, see FirstStartTests).
    Private Sub RunUpdate()
        CatchMessages()
        Dim forms = Global.DordaFen.My.MyProject.Forms
        forms.Form1.DTConText.Text = ConnectionString
        WithoutRestart(Sub()
                           forms.UpdateDB.Show()
                           Pump(1)
                           forms.UpdateDB.Button1.PerformClick()
                           Pump(300, Function() Errors.Any())
                           forms.Update2Frm.Close()
                           forms.UpdateDB.Close()
                       End Sub)
    End Sub

    Private Sub Run(con As SqlConnection, sql As String)
        Using cmd As New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@b", Branch)
            cmd.Parameters.AddWithValue("@u", User)
            cmd.ExecuteNonQuery()
        End Using
    End Sub
End Module
