' Builds a project dashboard from SQL Server figures and hides the figures the signed-in user may
' not see. A single click handler runs eight scalar queries for one branch and project reference,
' each on the form's shared connection cndcon. It writes each result into a label, then derives
' cost, profit, collected total and balance from those labels. Next it formats every amount with a
' pattern read from the main form. Last, it runs one permission lookup per figure on a second
' connection, Con21, and overwrites blocked labels with Hidden. The formatting must finish before
' the permission pass, because CDbl cannot parse the word Hidden.
Imports System.Data.SqlClient
Imports System.Globalization

Partial Public Class ProjectDashboard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each section follows the same steps: set the connection string, open, build a fresh command,
    ''' bind branch and project reference, read one scalar and copy it to a label. Arithmetic and
    ''' formatting then work only on label text, so the labels act as the shared state between the
    ''' query, calculation and permission stages. Nothing here catches exceptions, so a failed query
    ''' or a failed CDbl ends the handler with the labels in whatever state they had reached.
    ''' </summary>
    Private Sub calcbtn_Click(sender As Object, e As EventArgs) Handles calcbtn.Click
        ' A SqlConnection rejects a new ConnectionString while it is open. An earlier click that
        ' stopped midway can leave cndcon open, so it is closed before the assignment below.
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        ' The connection string is read from a text control on Form1 at every click. Changing that
        ' text therefore redirects the next click to a different database.
        cndcon.ConnectionString = Form1.DTConText.Text

        ' Whatever its state after the previous steps, the connection is reopened just below.
        ' Every query in this method therefore starts on a connection opened moments before.
        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()

        '......Set Command Query,connection and excute by use of Reaser...........

        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()

        Dim totalast As String
        ' Each block creates a new command rather than reusing the old one. The new command has an
        ' empty Parameters collection, so adding @Branch and @ProjectRef again does not duplicate
        ' names.
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' Job Card costs come from MTotalCost, while the Sales and Purchase blocks below sum
        ' MNetTotal. SUM over no matching rows gives NULL, not zero.
        cndcmd.CommandText = "Select SUM(MTotalCost) From TransactionsTBL Where MVoucherType = 'Job Card' And MBranch = @Branch And MProjectRef = @ProjectRef;"
        ' The branch comes from a label on the main form and the project reference from this
        ' form's text box. AddWithValue binds both as strings, so the filter matches text exactly
        ' as typed.
        cndcmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cndcmd.Parameters.AddWithValue("@ProjectRef", ProjVcNoTextBox.Text)
        cndcmd.ExecuteNonQuery()
        ' An aggregate query without GROUP BY always returns exactly one row, so Read succeeds
        ' whenever the query runs. A NULL sum arrives as DBNull.Value, whose ToString is an empty
        ' string.
        Dim tasrd As SqlDataReader = cndcmd.ExecuteReader
        If tasrd.Read Then
            totalast = tasrd.GetValue(0).ToString
            inventoryvalue.Text = totalast
        End If
        ' Closing the connection also ends the open reader, which lets the next block reopen
        ' cndcon without an open-reader conflict.
        cndcon.Close()

        '..Invoice Amount

        cndcon.ConnectionString = Form1.DTConText.Text

        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()

        '......Set Command Query,connection and excute by use of Reaser...........

        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()

        Dim invt As String
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' Sales net total for the project becomes the invoiced amount shown later. It is also the
        ' base for both profit and balance.
        cndcmd.CommandText = "Select SUM(MNetTotal) From TransactionsTBL Where MVoucherType = 'Sales' And MBranch = @Branch And MProjectRef = @ProjectRef;"
        cndcmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cndcmd.Parameters.AddWithValue("@ProjectRef", ProjVcNoTextBox.Text)
        cndcmd.ExecuteNonQuery()
        Dim invrd As SqlDataReader = cndcmd.ExecuteReader
        If invrd.Read Then
            invt = invrd.GetValue(0).ToString
            invvalue.Text = invt
        End If
        cndcon.Close()

        'Purchase Amount
        cndcon.ConnectionString = Form1.DTConText.Text

        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()

        '......Set Command Query,connection and excute by use of Reaser...........

        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()

        Dim purtotal As String
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' Purchase net totals form the third part of project cost. The other two parts are Job
        ' Card cost and ledger payments.
        cndcmd.CommandText = "Select SUM(MNetTotal) From TransactionsTBL Where MVoucherType = 'Purchase' And MBranch = @Branch And MProjectRef = @ProjectRef;"
        cndcmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cndcmd.Parameters.AddWithValue("@ProjectRef", ProjVcNoTextBox.Text)
        cndcmd.ExecuteNonQuery()
        Dim purrd As SqlDataReader = cndcmd.ExecuteReader
        If purrd.Read Then
            purtotal = purrd.GetValue(0).ToString
            purchasevalue.Text = purtotal
        End If
        cndcon.Close()
        'Payment Amount
        cndcon.ConnectionString = Form1.DTConText.Text

        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()

        '......Set Command Query,connection and excute by use of Reaser...........

        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()

        Dim paymentset As String
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' Payments come from the ledger table, whose columns use different prefixes, including
        ' LedSingProjectRef for the project. The same branch and project values are bound as in
        ' the transaction queries.
        cndcmd.CommandText = "Select SUM(LedSinAmount) From LedgerVoucherTBL Where LedSinVoucherType = 'Payment' And LedSinBranch = @Branch And LedSingProjectRef = @ProjectRef;"
        cndcmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cndcmd.Parameters.AddWithValue("@ProjectRef", ProjVcNoTextBox.Text)
        cndcmd.ExecuteNonQuery()
        Dim paymentrd As SqlDataReader = cndcmd.ExecuteReader
        If paymentrd.Read Then
            paymentset = paymentrd.GetValue(0).ToString
            paymentvalue.Text = paymentset
        End If
        cndcon.Close()

        'Receipt Amount
        cndcon.ConnectionString = Form1.DTConText.Text

        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()

        '......Set Command Query,connection and excute by use of Reaser...........

        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()

        Dim receiptset As String
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' Ledger receipts form one of the three parts of the collected total, together with the
        ' cash and bank portions of sales.
        cndcmd.CommandText = "Select SUM(LedSinAmount) From LedgerVoucherTBL Where LedSinVoucherType = 'Receipt' And LedSinBranch = @Branch And LedSingProjectRef = @ProjectRef;"
        cndcmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cndcmd.Parameters.AddWithValue("@ProjectRef", ProjVcNoTextBox.Text)
        cndcmd.ExecuteNonQuery()
        Dim receiptrd As SqlDataReader = cndcmd.ExecuteReader
        If receiptrd.Read Then
            receiptset = receiptrd.GetValue(0).ToString
            receiptvalue.Text = receiptset
        End If
        cndcon.Close()

        'Cash Invoice Amount
        cndcon.ConnectionString = Form1.DTConText.Text

        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()

        '......Set Command Query,connection and excute by use of Reaser...........

        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()

        Dim cashInvTotal As String
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' This block sums the cash payment column on Sales rows of the single-transaction table.
        ' It reads a different table from the Sales net total above.
        cndcmd.CommandText = "Select SUM(MSMOPCashAmt) From TransactionSingleTBL Where MSVoucherType = 'Sales' And MSBranch = @Branch And MSProjectRef = @ProjectRef;"
        cndcmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cndcmd.Parameters.AddWithValue("@ProjectRef", ProjVcNoTextBox.Text)
        cndcmd.ExecuteNonQuery()
        Dim CashInvrd As SqlDataReader = cndcmd.ExecuteReader
        If CashInvrd.Read Then
            cashInvTotal = CashInvrd.GetValue(0).ToString
            CashInvAmt.Text = cashInvTotal
        End If
        cndcon.Close()

        'BankInvoice Amount
        cndcon.ConnectionString = Form1.DTConText.Text

        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()

        '......Set Command Query,connection and excute by use of Reaser...........

        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()

        Dim bankInvTotal As String
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' Bank portion of the same Sales rows; cash plus bank plus receipts gives the collected
        ' total.
        cndcmd.CommandText = "Select SUM(MSMOPBankAmt) From TransactionSingleTBL Where MSVoucherType = 'Sales' And MSBranch = @Branch And MSProjectRef = @ProjectRef;"
        cndcmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cndcmd.Parameters.AddWithValue("@ProjectRef", ProjVcNoTextBox.Text)
        cndcmd.ExecuteNonQuery()
        Dim BankInvrd As SqlDataReader = cndcmd.ExecuteReader
        If BankInvrd.Read Then
            bankInvTotal = BankInvrd.GetValue(0).ToString
            BankInvAmt.Text = bankInvTotal
        End If
        cndcon.Close()

        'Quotation Count

        cndcon.ConnectionString = Form1.DTConText.Text

        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()

        '......Set Command Query,connection and excute by use of Reaser...........

        If cndcon.State = ConnectionState.Open Then
            cndcon.Close()
        End If
        cndcon.Open()

        Dim Qotset As String
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' COUNT returns 0 rather than NULL when nothing matches, so qotcount always gets a number
        ' from this query. That label is not in the formatting pass below, so it shows as a plain
        ' integer.
        cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL Where MSVoucherType = 'Quotation' And MSBranch = @Branch And MSProjectRef = @ProjectRef;"
        cndcmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
        cndcmd.Parameters.AddWithValue("@ProjectRef", ProjVcNoTextBox.Text)
        cndcmd.ExecuteNonQuery()
        Dim Qotrd As SqlDataReader = cndcmd.ExecuteReader
        If Qotrd.Read Then
            Qotset = Qotrd.GetValue(0).ToString
            qotcount.Text = Qotset
        End If
        cndcon.Close()

        ' Val gives 0 for empty text and reads digits up to the first character it cannot use,
        ' taking a period as the decimal point. With Job Card 1200.5, payments 300 and purchases
        ' 500, the cost is 2000.5. The Double is turned back into label text implicitly.
        ProjectCost.Text = Val(inventoryvalue.Text) + Val(paymentvalue.Text) + Val(purchasevalue.Text)
        ' Invoiced amount is a straight copy of the Sales net total. Profit and balance read it
        ' from this label.
        InvoicedAmtLbl.Text = invvalue.Text
        ' With invoiced 2500 and cost 2000.5, profit is 499.5. A cost above the invoiced amount
        ' gives a negative profit, which the formatting below keeps with its sign.
        ProjectProfitLBL.Text = Val(InvoicedAmtLbl.Text) - Val(ProjectCost.Text)

        ' Receipts are copied into a second label so the collected-amount permission can hide this
        ' copy without touching receiptvalue.
        ReceiptAmt.Text = receiptvalue.Text
        ' With cash 1000, bank 500 and receipts 200, the collected total is 1700. Empty labels
        ' count as 0 through Val.
        CollectedTotal.Text = Val(CashInvAmt.Text) + Val(BankInvAmt.Text) + Val(ReceiptAmt.Text)
        ' With invoiced 2500 and collected 1700, the balance is 800. A negative result means more
        ' was collected than invoiced.
        BalanceAmt.Text = Val(InvoicedAmtLbl.Text) - Val(CollectedTotal.Text)

        ' The decimal-places text becomes the format specifier. For example, text N2 gives {0:N2},
        ' so 1234.5 renders as 1,234.50 under a culture that groups with commas.
        Dim Result1 As String = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"

        ' CDbl throws on empty text, and an empty label here means the sum was NULL. Writing 0
        ' first lets the format step below succeed.
        If Not inventoryvalue.Text = "" Then
        Else
            inventoryvalue.Text = 0
        End If

        ' CDbl parses with the current culture, unlike Val, and String.Format renders with the
        ' current culture too. The round trip keeps the culture's decimal separator.
        inventoryvalue.Text = String.Format(Result1, CDbl((inventoryvalue.Text)))
        ' Removing the group separator turns 1,234.50 into 1234.50. Only the grouping character is
        ' removed; the decimal separator stays.
        inventoryvalue.Text = inventoryvalue.Text.Replace(CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)

        If Not invvalue.Text = "" Then
        Else
            invvalue.Text = 0
        End If

        invvalue.Text = String.Format(Result1, CDbl((invvalue.Text)))
        invvalue.Text = invvalue.Text.Replace(CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)

        If Not paymentvalue.Text = "" Then
        Else
            paymentvalue.Text = 0
        End If

        paymentvalue.Text = String.Format(Result1, CDbl((paymentvalue.Text)))
        paymentvalue.Text = paymentvalue.Text.Replace(CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)

        If Not receiptvalue.Text = "" Then
        Else
            receiptvalue.Text = 0
        End If

        receiptvalue.Text = String.Format(Result1, CDbl((receiptvalue.Text)))
        receiptvalue.Text = receiptvalue.Text.Replace(CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)

        If Not ProjectCost.Text = "" Then
        Else
            ProjectCost.Text = 0
        End If

        ProjectCost.Text = String.Format(Result1, CDbl((ProjectCost.Text)))
        ProjectCost.Text = ProjectCost.Text.Replace(CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)

        If Not InvoicedAmtLbl.Text = "" Then
        Else
            InvoicedAmtLbl.Text = 0
        End If

        InvoicedAmtLbl.Text = String.Format(Result1, CDbl((InvoicedAmtLbl.Text)))
        InvoicedAmtLbl.Text = InvoicedAmtLbl.Text.Replace(CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)

        ' Profit passes through the same empty-to-zero and format steps. A negative value such as
        ' -120.5 becomes -120.50 with the N2 example.
        If Not ProjectProfitLBL.Text = "" Then
        Else
            ProjectProfitLBL.Text = 0
        End If

        ProjectProfitLBL.Text = String.Format(Result1, CDbl((ProjectProfitLBL.Text)))
        ProjectProfitLBL.Text = ProjectProfitLBL.Text.Replace(CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)

        If Not CashInvAmt.Text = "" Then
        Else
            CashInvAmt.Text = 0
        End If

        CashInvAmt.Text = String.Format(Result1, CDbl((CashInvAmt.Text)))
        CashInvAmt.Text = CashInvAmt.Text.Replace(CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)

        If Not BankInvAmt.Text = "" Then
        Else
            BankInvAmt.Text = 0
        End If

        BankInvAmt.Text = String.Format(Result1, CDbl((BankInvAmt.Text)))
        BankInvAmt.Text = BankInvAmt.Text.Replace(CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)

        If Not ReceiptAmt.Text = "" Then
        Else
            ReceiptAmt.Text = 0
        End If

        ReceiptAmt.Text = String.Format(Result1, CDbl((ReceiptAmt.Text)))
        ReceiptAmt.Text = ReceiptAmt.Text.Replace(CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)

        If Not CollectedTotal.Text = "" Then
        Else
            CollectedTotal.Text = 0
        End If

        CollectedTotal.Text = String.Format(Result1, CDbl((CollectedTotal.Text)))
        CollectedTotal.Text = CollectedTotal.Text.Replace(CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)

        If Not BalanceAmt.Text = "" Then
        Else
            BalanceAmt.Text = 0
        End If

        BalanceAmt.Text = String.Format(Result1, CDbl((BalanceAmt.Text)))
        BalanceAmt.Text = BalanceAmt.Text.Replace(CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)

        ' ProjectEstimatedAmountLabel1 is not loaded in this method, so it must already hold a
        ' number, be empty, or still hold "Hidden" from an earlier click, which is left
        ' unformatted. CDbl throws on any other text.
        If Not ProjectEstimatedAmountLabel1.Text = "" Then
        Else
            ProjectEstimatedAmountLabel1.Text = 0
        End If

        If Not ProjectEstimatedAmountLabel1.Text = "Hidden" Then
            ProjectEstimatedAmountLabel1.Text = String.Format(Result1, CDbl((ProjectEstimatedAmountLabel1.Text)))
            ProjectEstimatedAmountLabel1.Text = ProjectEstimatedAmountLabel1.Text.Replace(CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)
        End If


        ' Permission lookups use Con21, a second connection distinct from cndcon, and each one
        ' reopens it. The connection string is taken again from Form1 every time.
        Con21.ConnectionString = Form1.DTConText.Text

        If Con21.State = ConnectionState.Open Then Con21.Close()
        Con21.Open()

        Cmd21 = Con21.CreateCommand
        Cmd21.CommandType = CommandType.Text
        ' Each lookup asks UsrPrmiss for the PView value of the signed-in user and one named
        ' voucher. If several rows match, only the first row read counts.
        Cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @UserName and PVoucher = 'View Quotation'"
        Cmd21.Parameters.AddWithValue("@UserName", MdiMainFrm.UserLBL.Text)

        Cmd21.ExecuteNonQuery()
        Dim dr21 As SqlDataReader = Cmd21.ExecuteReader()
        newpermission.Text = ""

        ' newpermission is cleared before each read and only overwritten when a row comes back.
        ' If the user has no row for this voucher, the value is empty and the figure stays shown.
        ' The same holds for every check below.
        If dr21.Read Then
            newpermission.Text = dr21.GetValue(0).ToString
        End If

        Con21.Close()

        ' Only the exact text Block hides a figure; any other stored value leaves it visible. The
        ' quotation count is replaced by Hidden and its view button disabled.
        If newpermission.Text = "Block" Then
            qotcount.Text = "Hidden"
            ' This method never sets Enabled back to True. A button disabled on one click
            ' therefore stays disabled on later clicks, even after the permission changes.
            qotview.Enabled = False
        End If


        Con21.ConnectionString = Form1.DTConText.Text

        If Con21.State = ConnectionState.Open Then Con21.Close()
        Con21.Open()

        Cmd21 = Con21.CreateCommand
        Cmd21.CommandType = CommandType.Text
        Cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @UserName and PVoucher = 'View Inventory'"
        Cmd21.Parameters.AddWithValue("@UserName", MdiMainFrm.UserLBL.Text)

        Cmd21.ExecuteNonQuery()
        Dim dr212 As SqlDataReader = Cmd21.ExecuteReader()
        newpermission.Text = ""

        If dr212.Read Then
            newpermission.Text = dr212.GetValue(0).ToString
        End If

        Con21.Close()

        ' Hiding happens after formatting, so the word Hidden is never passed to CDbl. Moving this
        ' check above the format pass would make CDbl throw.
        If newpermission.Text = "Block" Then
            inventoryvalue.Text = "Hidden"
            Viewinventorybtn.Enabled = False
        End If


        Con21.ConnectionString = Form1.DTConText.Text

        If Con21.State = ConnectionState.Open Then Con21.Close()
        Con21.Open()

        Cmd21 = Con21.CreateCommand
        Cmd21.CommandType = CommandType.Text
        Cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @UserName and PVoucher = 'View Payment'"
        Cmd21.Parameters.AddWithValue("@UserName", MdiMainFrm.UserLBL.Text)

        Cmd21.ExecuteNonQuery()
        Dim dr213 As SqlDataReader = Cmd21.ExecuteReader()
        newpermission.Text = ""

        If dr213.Read Then
            newpermission.Text = dr213.GetValue(0).ToString
        End If

        Con21.Close()

        ' Payments are hidden after they have already been added into project cost. A user blocked
        ' here can still see cost and profit unless those have their own Block rows.
        If newpermission.Text = "Block" Then
            paymentvalue.Text = "Hidden"
            paymentviewbtn.Enabled = False
        End If


        Con21.ConnectionString = Form1.DTConText.Text

        If Con21.State = ConnectionState.Open Then Con21.Close()
        Con21.Open()

        Cmd21 = Con21.CreateCommand
        Cmd21.CommandType = CommandType.Text
        Cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @UserName and PVoucher = 'View Invoices'"
        Cmd21.Parameters.AddWithValue("@UserName", MdiMainFrm.UserLBL.Text)

        Cmd21.ExecuteNonQuery()
        Dim dr215 As SqlDataReader = Cmd21.ExecuteReader()
        newpermission.Text = ""

        If dr215.Read Then
            newpermission.Text = dr215.GetValue(0).ToString
        End If

        Con21.Close()

        ' Hiding the invoice label does not affect InvoicedAmtLbl, which is guarded separately
        ' under Show Invoiced Amount.
        If newpermission.Text = "Block" Then
            invvalue.Text = "Hidden"
            invoiceviewbtn.Enabled = False
        End If


        Con21.ConnectionString = Form1.DTConText.Text

        If Con21.State = ConnectionState.Open Then Con21.Close()
        Con21.Open()

        Cmd21 = Con21.CreateCommand
        Cmd21.CommandType = CommandType.Text
        Cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @UserName and PVoucher = 'View Receipts'"
        Cmd21.Parameters.AddWithValue("@UserName", MdiMainFrm.UserLBL.Text)

        Cmd21.ExecuteNonQuery()
        Dim dr216 As SqlDataReader = Cmd21.ExecuteReader()
        newpermission.Text = ""

        If dr216.Read Then
            newpermission.Text = dr216.GetValue(0).ToString
        End If

        Con21.Close()

        ' This check hides only receiptvalue. The copy in ReceiptAmt is governed by the Show
        ' Collected Amount check further down.
        If newpermission.Text = "Block" Then
            receiptvalue.Text = "Hidden"
            Receiptviebtn.Enabled = False
        End If

        'Dashboard

        Con21.ConnectionString = Form1.DTConText.Text

        If Con21.State = ConnectionState.Open Then Con21.Close()
        Con21.Open()

        Cmd21 = Con21.CreateCommand
        Cmd21.CommandType = CommandType.Text
        Cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @UserName and PVoucher = 'Show Finished Percentage'"
        Cmd21.Parameters.AddWithValue("@UserName", MdiMainFrm.UserLBL.Text)

        Cmd21.ExecuteNonQuery()
        Dim dr319 As SqlDataReader = Cmd21.ExecuteReader()
        newpermission.Text = ""

        If dr319.Read Then
            newpermission.Text = dr319.GetValue(0).ToString
        End If

        Con21.Close()

        ' This method never fills FinishedPerLabel1; it only writes Hidden into it when blocked.
        If newpermission.Text = "Block" Then
            FinishedPerLabel1.Text = "Hidden"
        End If


        Con21.ConnectionString = Form1.DTConText.Text

        If Con21.State = ConnectionState.Open Then Con21.Close()
        Con21.Open()

        Cmd21 = Con21.CreateCommand
        Cmd21.CommandType = CommandType.Text
        Cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @UserName and PVoucher = 'Show Project Cost'"
        Cmd21.Parameters.AddWithValue("@UserName", MdiMainFrm.UserLBL.Text)

        Cmd21.ExecuteNonQuery()
        Dim dr324 As SqlDataReader = Cmd21.ExecuteReader()
        newpermission.Text = ""

        If dr324.Read Then
            newpermission.Text = dr324.GetValue(0).ToString
        End If

        Con21.Close()

        ' Profit was already computed from this label, so blocking cost leaves profit visible
        ' unless Show Project Profit is blocked too.
        If newpermission.Text = "Block" Then
            ProjectCost.Text = "Hidden"
        End If

        Con21.ConnectionString = Form1.DTConText.Text

        If Con21.State = ConnectionState.Open Then Con21.Close()
        Con21.Open()

        Cmd21 = Con21.CreateCommand
        Cmd21.CommandType = CommandType.Text
        Cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @UserName and PVoucher = 'Show Customer Address'"
        Cmd21.Parameters.AddWithValue("@UserName", MdiMainFrm.UserLBL.Text)

        Cmd21.ExecuteNonQuery()
        Dim dr1280 As SqlDataReader = Cmd21.ExecuteReader()
        newpermission.Text = ""

        If dr1280.Read Then
            newpermission.Text = dr1280.GetValue(0).ToString
        End If

        Con21.Close()

        ' The customer address label is not loaded here. Only Hidden is written to it.
        If newpermission.Text = "Block" Then
            ProjectCustomerAddressLabel1.Text = "Hidden"
        End If

        Con21.ConnectionString = Form1.DTConText.Text

        If Con21.State = ConnectionState.Open Then Con21.Close()
        Con21.Open()

        Cmd21 = Con21.CreateCommand
        Cmd21.CommandType = CommandType.Text
        Cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @UserName and PVoucher = 'Show Invoiced Amount'"
        Cmd21.Parameters.AddWithValue("@UserName", MdiMainFrm.UserLBL.Text)

        Cmd21.ExecuteNonQuery()
        Dim dr325 As SqlDataReader = Cmd21.ExecuteReader()
        newpermission.Text = ""

        If dr325.Read Then
            newpermission.Text = dr325.GetValue(0).ToString
        End If

        Con21.Close()

        ' Hiding the invoiced amount leaves profit and balance, both derived from it, untouched.
        ' They have separate checks.
        If newpermission.Text = "Block" Then
            InvoicedAmtLbl.Text = "Hidden"
        End If


        Con21.ConnectionString = Form1.DTConText.Text

        If Con21.State = ConnectionState.Open Then Con21.Close()
        Con21.Open()

        Cmd21 = Con21.CreateCommand
        Cmd21.CommandType = CommandType.Text
        Cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @UserName and PVoucher = 'Show Project Profit'"
        Cmd21.Parameters.AddWithValue("@UserName", MdiMainFrm.UserLBL.Text)

        Cmd21.ExecuteNonQuery()
        Dim dr326 As SqlDataReader = Cmd21.ExecuteReader()
        newpermission.Text = ""

        If dr326.Read Then
            newpermission.Text = dr326.GetValue(0).ToString
        End If

        Con21.Close()

        If newpermission.Text = "Block" Then
            ProjectProfitLBL.Text = "Hidden"
        End If


        Con21.ConnectionString = Form1.DTConText.Text

        If Con21.State = ConnectionState.Open Then Con21.Close()
        Con21.Open()

        Cmd21 = Con21.CreateCommand
        Cmd21.CommandType = CommandType.Text
        Cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @UserName and PVoucher = 'Show Collected Amount'"
        Cmd21.Parameters.AddWithValue("@UserName", MdiMainFrm.UserLBL.Text)

        Cmd21.ExecuteNonQuery()
        Dim dr327 As SqlDataReader = Cmd21.ExecuteReader()
        newpermission.Text = ""

        If dr327.Read Then
            newpermission.Text = dr327.GetValue(0).ToString
        End If

        Con21.Close()

        ' One permission covers all four collection labels: the cash and bank portions, the
        ' receipt copy and their total.
        If newpermission.Text = "Block" Then
            CashInvAmt.Text = "Hidden"
            BankInvAmt.Text = "Hidden"
            ReceiptAmt.Text = "Hidden"
            CollectedTotal.Text = "Hidden"
        End If

        Con21.ConnectionString = Form1.DTConText.Text

        If Con21.State = ConnectionState.Open Then Con21.Close()
        Con21.Open()

        Cmd21 = Con21.CreateCommand
        Cmd21.CommandType = CommandType.Text
        Cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @UserName and PVoucher = 'Show Balance Amount'"
        Cmd21.Parameters.AddWithValue("@UserName", MdiMainFrm.UserLBL.Text)

        Cmd21.ExecuteNonQuery()
        Dim dr330 As SqlDataReader = Cmd21.ExecuteReader()
        newpermission.Text = ""

        If dr330.Read Then
            newpermission.Text = dr330.GetValue(0).ToString
        End If

        Con21.Close()

        ' Balance is hidden independently of the invoiced and collected figures it was derived
        ' from.
        If newpermission.Text = "Block" Then
            BalanceAmt.Text = "Hidden"
        End If

        Con21.ConnectionString = Form1.DTConText.Text

        If Con21.State = ConnectionState.Open Then Con21.Close()
        Con21.Open()

        Cmd21 = Con21.CreateCommand
        Cmd21.CommandType = CommandType.Text
        Cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @UserName and PVoucher = 'Show Start Date'"
        Cmd21.Parameters.AddWithValue("@UserName", MdiMainFrm.UserLBL.Text)

        Cmd21.ExecuteNonQuery()
        Dim dr645 As SqlDataReader = Cmd21.ExecuteReader()
        newpermission.Text = ""

        If dr645.Read Then
            newpermission.Text = dr645.GetValue(0).ToString
        End If

        Con21.Close()

        ' The date labels in the next three checks are not loaded here. Only Hidden is written to
        ' them when blocked.
        If newpermission.Text = "Block" Then
            ProjectStartDateLabel1.Text = "Hidden"
        End If

        Con21.ConnectionString = Form1.DTConText.Text

        If Con21.State = ConnectionState.Open Then Con21.Close()
        Con21.Open()

        Cmd21 = Con21.CreateCommand
        Cmd21.CommandType = CommandType.Text
        Cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @UserName and PVoucher = 'Show End Date'"
        Cmd21.Parameters.AddWithValue("@UserName", MdiMainFrm.UserLBL.Text)

        Cmd21.ExecuteNonQuery()
        Dim dr646 As SqlDataReader = Cmd21.ExecuteReader()
        newpermission.Text = ""

        If dr646.Read Then
            newpermission.Text = dr646.GetValue(0).ToString
        End If

        Con21.Close()

        If newpermission.Text = "Block" Then
            ProjectEndDateLabel1.Text = "Hidden"
        End If

        Con21.ConnectionString = Form1.DTConText.Text

        If Con21.State = ConnectionState.Open Then Con21.Close()
        Con21.Open()

        Cmd21 = Con21.CreateCommand
        Cmd21.CommandType = CommandType.Text
        Cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @UserName and PVoucher = 'Show Actual Finished Date'"
        Cmd21.Parameters.AddWithValue("@UserName", MdiMainFrm.UserLBL.Text)

        Cmd21.ExecuteNonQuery()
        Dim dr647 As SqlDataReader = Cmd21.ExecuteReader()
        newpermission.Text = ""

        If dr647.Read Then
            newpermission.Text = dr647.GetValue(0).ToString
        End If

        Con21.Close()

        If newpermission.Text = "Block" Then
            ProjectActulDateLabel1.Text = "Hidden"
        End If

        Con21.ConnectionString = Form1.DTConText.Text

        If Con21.State = ConnectionState.Open Then Con21.Close()
        Con21.Open()

        Cmd21 = Con21.CreateCommand
        Cmd21.CommandType = CommandType.Text
        Cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @UserName and PVoucher = 'Show Estimated Amount'"
        Cmd21.Parameters.AddWithValue("@UserName", MdiMainFrm.UserLBL.Text)

        Cmd21.ExecuteNonQuery()
        Dim dr648 As SqlDataReader = Cmd21.ExecuteReader()
        newpermission.Text = ""

        If dr648.Read Then
            newpermission.Text = dr648.GetValue(0).ToString
        End If

        Con21.Close()

        ' When this runs, the estimated amount has already been formatted. Writing Hidden here
        ' makes later clicks skip its formatting.
        If newpermission.Text = "Block" Then
            ProjectEstimatedAmountLabel1.Text = "Hidden"
        End If


        Con21.ConnectionString = Form1.DTConText.Text

        If Con21.State = ConnectionState.Open Then Con21.Close()
        Con21.Open()

        Cmd21 = Con21.CreateCommand
        Cmd21.CommandType = CommandType.Text
        Cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @UserName and PVoucher = 'Show Supervisor'"
        Cmd21.Parameters.AddWithValue("@UserName", MdiMainFrm.UserLBL.Text)

        Cmd21.ExecuteNonQuery()
        Dim dr649 As SqlDataReader = Cmd21.ExecuteReader()
        newpermission.Text = ""

        If dr649.Read Then
            newpermission.Text = dr649.GetValue(0).ToString
        End If

        Con21.Close()

        ' Supervisor, assigned persons, location, reference and status are text labels that are
        ' not formatted. Each is only replaced with Hidden when its voucher is blocked.
        If newpermission.Text = "Block" Then
            ProjectSupervaisorLabel1.Text = "Hidden"
        End If


        Con21.ConnectionString = Form1.DTConText.Text

        If Con21.State = ConnectionState.Open Then Con21.Close()
        Con21.Open()

        Cmd21 = Con21.CreateCommand
        Cmd21.CommandType = CommandType.Text
        Cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @UserName and PVoucher = 'Show Assigned Persons'"
        Cmd21.Parameters.AddWithValue("@UserName", MdiMainFrm.UserLBL.Text)

        Cmd21.ExecuteNonQuery()
        Dim dr650 As SqlDataReader = Cmd21.ExecuteReader()
        newpermission.Text = ""

        If dr650.Read Then
            newpermission.Text = dr650.GetValue(0).ToString
        End If

        Con21.Close()

        If newpermission.Text = "Block" Then
            ProjectAssignedPersonsLabel1.Text = "Hidden"
        End If

        Con21.ConnectionString = Form1.DTConText.Text

        If Con21.State = ConnectionState.Open Then Con21.Close()
        Con21.Open()

        Cmd21 = Con21.CreateCommand
        Cmd21.CommandType = CommandType.Text
        Cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @UserName and PVoucher = 'Show Project Location'"
        Cmd21.Parameters.AddWithValue("@UserName", MdiMainFrm.UserLBL.Text)

        Cmd21.ExecuteNonQuery()
        Dim dr651 As SqlDataReader = Cmd21.ExecuteReader()
        newpermission.Text = ""

        If dr651.Read Then
            newpermission.Text = dr651.GetValue(0).ToString
        End If

        Con21.Close()

        If newpermission.Text = "Block" Then
            ProjectLocationLabel1.Text = "Hidden"
        End If


        Con21.ConnectionString = Form1.DTConText.Text

        If Con21.State = ConnectionState.Open Then Con21.Close()
        Con21.Open()

        Cmd21 = Con21.CreateCommand
        Cmd21.CommandType = CommandType.Text
        Cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @UserName and PVoucher = 'Show Reference'"
        Cmd21.Parameters.AddWithValue("@UserName", MdiMainFrm.UserLBL.Text)

        Cmd21.ExecuteNonQuery()
        Dim dr652 As SqlDataReader = Cmd21.ExecuteReader()
        newpermission.Text = ""

        If dr652.Read Then
            newpermission.Text = dr652.GetValue(0).ToString
        End If

        Con21.Close()

        If newpermission.Text = "Block" Then
            ProjectReferenceLabel1.Text = "Hidden"
        End If
        Con21.ConnectionString = Form1.DTConText.Text

        If Con21.State = ConnectionState.Open Then Con21.Close()
        Con21.Open()

        Cmd21 = Con21.CreateCommand
        Cmd21.CommandType = CommandType.Text
        Cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @UserName and PVoucher = 'Show Status'"
        Cmd21.Parameters.AddWithValue("@UserName", MdiMainFrm.UserLBL.Text)

        Cmd21.ExecuteNonQuery()
        Dim dr653 As SqlDataReader = Cmd21.ExecuteReader()
        newpermission.Text = ""

        If dr653.Read Then
            newpermission.Text = dr653.GetValue(0).ToString
        End If

        Con21.Close()

        ' Status is the last check, so after this line every blocked figure shows Hidden and every
        ' other figure keeps its formatted value.
        If newpermission.Text = "Block" Then
            ProjectStatusLabel1.Text = "Hidden"
        End If
    End Sub
End Class
