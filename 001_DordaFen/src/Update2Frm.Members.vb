' Members of Update2Frm that the Visual Basic code uses and that only the C# copy declares (or, for
' DBLastUpdTextBox and PermissionBtn_Click, that no file declares), written in Visual Basic.
Partial Class Update2Frm

    ''' <summary>
    ''' The CLTraItmRpt grid, binding source and adapter are the ones TransactionShowBtn_Click fills
    ''' and saves when its table is empty.
    ''' </summary>
    Friend WithEvents CLTraItmRptBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CLTraItmRptDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents CLTraItmRptTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.CLTraItmRptTableAdapter
    ''' <summary>
    ''' inquiryStatus_Click sets a Filter on this binding source and never clears it, so it shows
    ''' only the last status it looked for.
    ''' </summary>
    Friend WithEvents InquiryStatusTblBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' TRSingleShow, TransactionShowBtn and StkReptShow are steps in the seeding chain. Their
    ''' handlers' Handles clauses need these WithEvents declarations to compile.
    ''' </summary>
    Friend WithEvents StkReptShow As System.Windows.Forms.Button
    Friend WithEvents StkRptWidthRpBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StkRptWidthRpDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents StkRptWidthRpTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.StkRptWidthRpTableAdapter
    Friend WithEvents TRSingleShow As System.Windows.Forms.Button
    Friend WithEvents TransactionShowBtn As System.Windows.Forms.Button
    Friend WithEvents AccGroupBtn As System.Windows.Forms.Button
    Friend WithEvents TaxClassBtn As System.Windows.Forms.Button
    Friend WithEvents LedDisplayName As System.Windows.Forms.Button
    Friend WithEvents SerialsBTN As System.Windows.Forms.Button
    Friend WithEvents PricePercent As System.Windows.Forms.Button
    Friend WithEvents SerialLedBtn As System.Windows.Forms.Button
    ''' <summary>
    ''' EndBtn_Click writes this box through its binding into the current DBverTBL row before
    ''' UpdateAll saves it.
    ''' </summary>
    Friend WithEvents DBLastUpdTextBox As System.Windows.Forms.TextBox

    ''' <summary>
    ''' The names besides the voucher names that UserAccount2 gives a new user a permission row for
    ''' (SvBtn_Click), each entry its kind (PerType), the right it gives, then the names.
    ''' </summary>
    Private ReadOnly FixedPermissions As String() = {
        "DashBoard|Allow|Cash On Hand|Cash On Bank|Stock Value|Receivables|Payables|Fixed Assets" & _
            "|Today Sales|Today Purchase|Today Receipts|Today Payments|UnCleard Deals|Reminders" & _
            "|Access All Branch Transactions Summary|Show Profit On Branch Transactions Summary",
        "Other Permissions|Allow|Show Cost Price|Show Retail Price|Show Wholesale Price|Show MRP" & _
            "|Show Hidden Cost Price On Ctrl G|Voucher Date Selecton - Login",
        "Other Permissions|Block|Compulsory Tender|Compulsory Shift|Compulsory WIP" & _
            "|Show Fake Cost Instead of Cost Price",
        "Reports|Allow|Statement Of Accounts|Stock Report|Sales Report|Cash Memo Report|Service Report" & _
            "|POS Report|Sales Return Report|Purchase Report|Local Purchase Report|Purchase Return Report" & _
            "|Stock Transfer Report|Quotation Report|Delivery Note Report|Receipt Note Report|Jobcard Report" & _
            "|Sales Order Report|Purchase Order Report|Opening Stock Report|Stock Adjustment IN Report" & _
            "|Stock Adjustment OUT Report|Expiry Report|Collection Report|Day Summary",
        "Analysis|Allow|Sales Profit Analysis|Net Profit Analysis|Activity Monitor",
        "Tax Report|Allow|Tax Report",
        "Accounts|Allow|Trial Balance|Profit And Loss Account|Balance Sheet|Day Book",
        "Tools|Allow|Price Updater|Attach Document|Data Backup / Restore|Reminder|Advance Voucher Search" & _
            "|Stock Import From Excel|Item Grouping|Barcode Manager|Business Notes|Assign Raw Materials" & _
            "|Branch Stock|Location Stock|Quick Item Search|Stock Query|Inventory Tracking" & _
            "|Barcode Auto Generation Settings|Item Code Auto Generation Settings|Price Percentage Settings" & _
            "|Ledger Tracking",
        "Apps|Allow|DordaFen ERP|Trading POS|CEO Dashboard",
        "Head Permissions|Allow|Items Or Products|Category Of Items|Unit Of Measurement|Unit Conversion" & _
            "|Rack Or Product Location|Manufacturers Of Products|Batch Or Expiry Of Products|Suppliers" & _
            "|Customers|Expenses|Employees|Incomes|Cash Accounts|Bank Accounts|Ledgers|Accounts Groups" & _
            "|Tax Classifications|Branches|Additional Vouchers|Stock Locations Or Stores|Capital|Fixed Asset" & _
            "|Loan Receivables|Loan Payables",
        "Project Management|Allow|View Project Management|Show Pending Projects|Show In Progress Projects" & _
            "|Show Completed Projects|Show On Hold Projects|Show Returned Projects|Show All Projects" & _
            "|Project Search|New Project|Update Project|Delete Project|Project Notes|Attach Project Documents" & _
            "|Project Print|Add Quotation|View Quotation|Add Inventory|View Inventory|Add Payment" & _
            "|View Payment|Add Invoices|View Invoices|Add Receipts|View Receipts|Show Finished Percentage" & _
            "|Update Finished Percentage|Show Project Cost|Show Customer Address|Show Invoiced Amount" & _
            "|Show Project Profit|Show Collected Amount|Show Balance Amount|Show Start Date|Show End Date" & _
            "|Show Actual Finished Date|Update Actual Finished Date|Show Estimated Amount" & _
            "|Update Estimated Amount|Show Supervisor|Show Assigned Persons|Show Project Location" & _
            "|Show Reference|Show Status|Update Status",
        "Net Profit Analysis|Allow|Show Sales Profit|Show Sales Return Profit|Show Incomes|Show Expenses" & _
            "|Show Net Profit",
        "Supervisory Permissions|Allow|Day Closing|Delete Transaction Line|KOT Table Shifting" & _
            "|KOT Cancel Order"}

    ''' <summary>
    ''' Gives the admin user the permission rows UserAccount2 gives a new user, that he has no row for
    ''' yet: every right ("Allow") on each voucher name (PerType is the voucher name's kind), then the
    ''' fixed names with the right UserAccount2 gives them.
    ''' </summary>
    Private Sub PermissionBtn_Click(sender As Object, e As EventArgs) Handles PermissionBtn.Click
        ' Builds one triple {name, kind, right} for each permission row. Every voucher name gets
        ' its VcType as kind and "Allow" as right. Each fixed entry splits on '|': part 0 is the
        ' kind, part 1 the right, and the rest are names. For example, "Other
        ' Permissions|Block|Compulsory Tender|…" gives {"Compulsory Tender", "Other Permissions",
        ' "Block"}.
        Dim names = (From vn In DordaFenDBDataSet.VoucherNamesTBL.Select() Select {vn("VoucherName").ToString(), vn("VcType").ToString(), "Allow"}).Concat(
            From kind In FixedPermissions Let parts = kind.Split("|"c) From name In parts.Skip(2) Select {name, parts(0), parts(1)})
        ' Voucher names come first, so if a voucher name equals a fixed name, the voucher's kind
        ' and "Allow" are kept.
        For Each p In names
            ' Matches on user and name only, with the quote doubled for the Select expression. A
            ' row added earlier in this loop also counts as a match, so only the first occurrence
            ' of a name gets a row. An admin row the user already has is never changed.
            If DordaFenDBDataSet.UsrPrmiss.Select("PerUserName = 'admin' AND PVoucher = '" & p(0).Replace("'", "''") & "'").Length = 0 Then
                Dim r As DataRow = DordaFenDBDataSet.UsrPrmiss.NewRow()
                r("PerUserName") = "admin"
                r("PVoucher") = p(0)
                r("PerType") = p(1)
                ' All 17 rights columns get the same value. A "Block" entry blocks every right on
                ' that name, and an "Allow" entry allows every one.
                For Each c As String In {"PView", "PNew", "PEdit", "PDelete", "PViewPrevious", "PPrint", "POptions", "PImport", "PAttach", "PExtraAcc", "PShowProfit", "PBillWiseSettle", "PDateEdit", "PItemDiscPer", "PItemDiscAmt", "PBillDiscAmt", "PBillDiscPer"}
                    r(c) = p(2)
                Next
                ' Adding the row to the table marks it Added, which the single Update below turns
                ' into an insert.
                DordaFenDBDataSet.UsrPrmiss.Rows.Add(r)
            End If
        Next
        ' One call saves every added row. If it throws, the seeding chain below never runs.
        UsrPrmissTableAdapter.Update(DordaFenDBDataSet.UsrPrmiss)
        ' Continues into the seeding chain, which ends by recording the database version, starting
        ' a new instance and ending this process.
        SectionBTN_Click(sender, e)
    End Sub

End Class
