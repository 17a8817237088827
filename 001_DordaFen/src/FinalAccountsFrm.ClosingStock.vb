' Works out a closing stock value for a branch, or for all branches, over a date range by
' totalling MTotalCost per voucher type in TransactionsTBL, and manages the .rdlc report templates
' in an AccountsReport folder under the application directory. The stock handler runs about a
' dozen near-identical SUM queries on the shared connection con and writes each result into its
' own text box. It then re-reads those text boxes to build the inward total, the outward total and
' their difference, and hands off to the report handler picked by the radio buttons. DRBtn_Click
' rewrites TotalDebit in LedgerHeadTbl from LedgerMainTBL on con250 and con251, then chains to
' CrBTN_Click.
Imports System.IO
Imports System.Data.SqlClient


Partial Public Class FinalAccountsFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each block below follows the same cycle on con: reset, build a SUM query, bind branch and
    ''' dates, read one value, close, then write the value into a text box. The totals at the end
    ''' are computed from those text boxes, not from the query results, so every block must finish
    ''' before the totalling lines run.
    ''' </summary>
    Private Sub ClosingStkBtn_Click(sender As Object, e As EventArgs) Handles ClosingStkBtn.Click
        '###################################################################
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' With AllCheck unchecked, rows are limited to the branch in BranchCombo. With it checked,
        ' the MBranch test is dropped and every branch is summed.
        If AllCheck.Checked = False Then
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Sales' and MProcessStatus = 'Non Imported' and MDate between @FromDate And @ToDate"
        Else
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MVoucherType = 'Sales' and MProcessStatus = 'Non Imported' and MDate between @FromDate And @ToDate"
        End If
        ' @Branch is bound in both cases. The all-branches text simply never refers to it.
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        ' Dates go to the server as yyyyMMdd text, so only the day part of each picker is used.
        ' BETWEEN includes both the first and the last day.
        cmd.Parameters.AddWithValue("@FromDate", OldDate.Value.ToString("yyyyMMdd"))
        cmd.Parameters.AddWithValue("@ToDate", EndDate.Value.ToString("yyyyMMdd"))
        ' The figure shown comes only from the ExecuteReader call below. The return value of
        ' ExecuteNonQuery is discarded.
        cmd.ExecuteNonQuery()
        Dim SA As String
        Dim rr As SqlDataReader = cmd.ExecuteReader
        If rr.Read Then
            ' SUM yields one row holding NULL when no transaction matches. DBNull.ToString gives
            ' an empty string, and Val turns that into 0. For example, a branch with no sales in
            ' the range shows 0 rather than an error.
            SA = rr.Item(0).ToString
        End If
        ' Closing con also ends the reader opened above, so the next block can open the connection
        ' again.
        con.Close()
        ' The text box keeps the number as text, and the totalling lines parse it again with Val.
        SalesAmtTxt.Text = Val(SA)
        '###################################################################
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        If AllCheck.Checked = False Then
            ' Unlike Sales, Sales Return has no MProcessStatus filter, so imported and
            ' non-imported returns both count.
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Sales Return' and MDate between @FromDate And @ToDate"
        Else
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MVoucherType = 'Sales Return' and MDate between @FromDate And @ToDate"
        End If
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        cmd.Parameters.AddWithValue("@FromDate", OldDate.Value.ToString("yyyyMMdd"))
        cmd.Parameters.AddWithValue("@ToDate", EndDate.Value.ToString("yyyyMMdd"))
        cmd.ExecuteNonQuery()
        Dim SRA As String
        Dim rrr As SqlDataReader = cmd.ExecuteReader
        If rrr.Read Then
            SRA = rrr.Item(0).ToString
        End If
        con.Close()
        SalesRtnTxt.Text = Val(SRA)
        '###################################################################
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        If AllCheck.Checked = False Then
            ' Purchases count on the inward side of the stock total.
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Purchase' and MDate between @FromDate And @ToDate"
        Else
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MVoucherType = 'Purchase' and MDate between @FromDate And @ToDate"
        End If
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        cmd.Parameters.AddWithValue("@FromDate", OldDate.Value.ToString("yyyyMMdd"))
        cmd.Parameters.AddWithValue("@ToDate", EndDate.Value.ToString("yyyyMMdd"))
        cmd.ExecuteNonQuery()
        Dim PA As String
        Dim rrrr As SqlDataReader = cmd.ExecuteReader
        If rrrr.Read Then
            PA = rrrr.Item(0).ToString
        End If
        con.Close()
        PurchaseTot.Text = Val(PA)
        '###################################################################
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        If AllCheck.Checked = False Then
            ' Opening Stock vouchers are summed only when their MDate falls inside the chosen
            ' range, the same as every other type here.
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Opening Stock' and MDate between @FromDate And @ToDate"
        Else
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MVoucherType = 'Opening Stock' and MDate between @FromDate And @ToDate"

        End If
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        cmd.Parameters.AddWithValue("@FromDate", OldDate.Value.ToString("yyyyMMdd"))
        cmd.Parameters.AddWithValue("@ToDate", EndDate.Value.ToString("yyyyMMdd"))
        cmd.ExecuteNonQuery()
        Dim OSA As String
        Dim rrrrr As SqlDataReader = cmd.ExecuteReader
        If rrrrr.Read Then
            OSA = rrrrr.Item(0).ToString
        End If
        con.Close()
        OpeningStkTxt.Text = Val(OSA)
        '###################################################################
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        If AllCheck.Checked = False Then
            ' Stock Adjustment IN adds to the inward total. Stock Adjustment OUT, further down,
            ' adds to the outward total.
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Stock Adjustment IN' and MDate between @FromDate And @ToDate"
        Else
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MVoucherType = 'Stock Adjustment IN' and MDate between @FromDate And @ToDate"

        End If
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        cmd.Parameters.AddWithValue("@FromDate", OldDate.Value.ToString("yyyyMMdd"))
        cmd.Parameters.AddWithValue("@ToDate", EndDate.Value.ToString("yyyyMMdd"))
        cmd.ExecuteNonQuery()
        Dim SIA As String
        Dim rrrrrr As SqlDataReader = cmd.ExecuteReader
        If rrrrrr.Read Then
            SIA = rrrrrr.Item(0).ToString
        End If
        con.Close()
        StockInTxt.Text = Val(SIA)
        '###################################################################
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        If AllCheck.Checked = False Then
            ' Purchase Return is counted on the outward side, opposite to Purchase.
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Purchase Return' and MDate between @FromDate And @ToDate"
        Else
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MVoucherType = 'Purchase Return' and MDate between @FromDate And @ToDate"

        End If
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        cmd.Parameters.AddWithValue("@FromDate", OldDate.Value.ToString("yyyyMMdd"))
        cmd.Parameters.AddWithValue("@ToDate", EndDate.Value.ToString("yyyyMMdd"))
        cmd.ExecuteNonQuery()
        Dim PRA As String
        Dim rrrrrrr As SqlDataReader = cmd.ExecuteReader
        If rrrrrrr.Read Then
            PRA = rrrrrrr.Item(0).ToString
        End If
        con.Close()
        PurchasertnTxt.Text = Val(PRA)
        '###################################################################
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        If AllCheck.Checked = False Then
            ' Like the other adjustment query, this one has no MProcessStatus filter.
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Stock Adjustment OUT' and MDate between @FromDate And @ToDate"
        Else
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MVoucherType = 'Stock Adjustment OUT' and MDate between @FromDate And @ToDate"

        End If
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        cmd.Parameters.AddWithValue("@FromDate", OldDate.Value.ToString("yyyyMMdd"))
        cmd.Parameters.AddWithValue("@ToDate", EndDate.Value.ToString("yyyyMMdd"))
        cmd.ExecuteNonQuery()
        Dim SOA As String
        Dim rrrrrrrr As SqlDataReader = cmd.ExecuteReader
        If rrrrrrrr.Read Then
            SOA = rrrrrrrr.Item(0).ToString
        End If
        con.Close()
        StockOutTxt.Text = Val(SOA)
        '###################################################################
        'Receipt Note
        '###################################################################
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        If AllCheck.Checked = False Then
            ' Receipt Notes count as inward stock, and only those whose MProcessStatus is 'Non
            ' Imported'.
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Receipt Note' and MProcessStatus = 'Non Imported' and MDate between @FromDate And @ToDate"
        Else
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MVoucherType = 'Receipt Note' and MProcessStatus = 'Non Imported' and MDate between @FromDate And @ToDate"

        End If
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        cmd.Parameters.AddWithValue("@FromDate", OldDate.Value.ToString("yyyyMMdd"))
        cmd.Parameters.AddWithValue("@ToDate", EndDate.Value.ToString("yyyyMMdd"))
        cmd.ExecuteNonQuery()
        Dim SOA1 As String
        Dim rrrrrrrr1 As SqlDataReader = cmd.ExecuteReader
        If rrrrrrrr1.Read Then
            SOA1 = rrrrrrrr1.Item(0).ToString
        End If
        con.Close()
        ReceiptNotes.Text = Val(SOA1)
        '###################################################################
        'Job Card
        '###################################################################
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        If AllCheck.Checked = False Then
            ' Job Cards count as outward stock, filtered to 'Non Imported' like Sales.
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Job Card' and MProcessStatus = 'Non Imported' and MDate between @FromDate And @ToDate"
        Else
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MVoucherType = 'Job Card' and MProcessStatus = 'Non Imported' and MDate between @FromDate And @ToDate"

        End If
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        cmd.Parameters.AddWithValue("@FromDate", OldDate.Value.ToString("yyyyMMdd"))
        cmd.Parameters.AddWithValue("@ToDate", EndDate.Value.ToString("yyyyMMdd"))
        cmd.ExecuteNonQuery()
        Dim SOA11 As String
        Dim rrrrrrrr11 As SqlDataReader = cmd.ExecuteReader
        If rrrrrrrr11.Read Then
            SOA11 = rrrrrrrr11.Item(0).ToString
        End If
        con.Close()
        JobCardsTxt.Text = Val(SOA11)
        '###################################################################
        '###################################################################
        'Delivery note
        '###################################################################
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        If AllCheck.Checked = False Then
            ' Delivery Notes count as outward stock, with the same 'Non Imported' filter.
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Delivery Note' and MProcessStatus = 'Non Imported' and MDate between @FromDate And @ToDate"
        Else
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MVoucherType = 'Delivery Note' and MProcessStatus = 'Non Imported' and MDate between @FromDate And @ToDate"

        End If
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        cmd.Parameters.AddWithValue("@FromDate", OldDate.Value.ToString("yyyyMMdd"))
        cmd.Parameters.AddWithValue("@ToDate", EndDate.Value.ToString("yyyyMMdd"))
        cmd.ExecuteNonQuery()
        Dim SOA111 As String
        Dim rrrrrrrr111 As SqlDataReader = cmd.ExecuteReader
        If rrrrrrrr111.Read Then
            SOA111 = rrrrrrrr111.Item(0).ToString
        End If
        con.Close()
        DeliveryNoteTxt.Text = Val(SOA111)
        '###################################################################
        '###################################################################
        'Stock Transfer IN
        '###################################################################
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' Both transfer queries ignore AllCheck and always use BranchCombo.Text. A transfer is
        ' inward when the chosen branch is its destination but not its source. A transfer whose
        ' source and destination are the same branch is left out of both directions.
        cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MDestinationBranch = @Branch and MTransactionBranch <> @Branch and MVoucherType = 'Stock Transfer' and MDate between @FromDate And @ToDate"
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        cmd.Parameters.AddWithValue("@FromDate", OldDate.Value.ToString("yyyyMMdd"))
        cmd.Parameters.AddWithValue("@ToDate", EndDate.Value.ToString("yyyyMMdd"))
        cmd.ExecuteNonQuery()
        Dim SOA1111 As String
        Dim rrrrrrrr1111 As SqlDataReader = cmd.ExecuteReader
        If rrrrrrrr1111.Read Then
            SOA1111 = rrrrrrrr1111.Item(0).ToString
        End If
        con.Close()
        StockTransferInTxt.Text = Val(SOA1111)
        '###################################################################
        'End Stock Transfer IN
        '###################################################################
        'Stock Transfer OUT
        '###################################################################
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' This is the mirror of the inward query: the chosen branch is the source and some other
        ' branch is the destination.
        cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MDestinationBranch <> @Branch and MTransactionBranch = @Branch and MVoucherType = 'Stock Transfer' and MDate between @FromDate And @ToDate"
        cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text)
        cmd.Parameters.AddWithValue("@FromDate", OldDate.Value.ToString("yyyyMMdd"))
        cmd.Parameters.AddWithValue("@ToDate", EndDate.Value.ToString("yyyyMMdd"))

        cmd.ExecuteNonQuery()
        Dim SOA11112 As String
        Dim rrrrrrrr11112 As SqlDataReader = cmd.ExecuteReader
        If rrrrrrrr11112.Read Then
            SOA11112 = rrrrrrrr11112.Item(0).ToString
        End If
        con.Close()
        StoTranOutTxt.Text = Val(SOA11112)
        '###################################################################
        'End Stock Transfer Out
        '###################################################################
        TotStkinVal.Text = Val(PurchaseTot.Text) + Val(SalesRtnTxt.Text) + Val(OpeningStkTxt.Text) + Val(StockInTxt.Text) + Val(ReceiptNotes.Text) + Val(StockTransferInTxt.Text)
        TotStockoutVal.Text = Val(SalesAmtTxt.Text) + Val(PurchasertnTxt.Text) + Val(StockOutTxt.Text) + Val(JobCardsTxt.Text) + Val(DeliveryNoteTxt.Text) + Val(StoTranOutTxt.Text)
        ' Closing stock is inward minus outward. With the figures above, 1500 - 600 = 900. The
        ' result is negative when outward exceeds inward.
        StkValTot.Text = Val(TotStkinVal.Text) - Val(TotStockoutVal.Text)
        ' The same figure is copied into ClosingStk before any report handler runs.
        ClosingStk.Text = StkValTot.Text
        ' Each checked radio button triggers its handler, in the order TB, PL, Bsheet. The same
        ' sender and event args are passed through, and all three run after ClosingStk.Text has
        ' been filled.
        If RadioButton1.Checked Then
            TBBtn_Click(sender, e)
        End If
        If RadioButton2.Checked Then
            PLBtn_Click(sender, e)
        End If
        If RadioButton3.Checked Then
            Bsheet_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Opens TemplateImportFrm as a child of MdiMainFrm, tagged for accounts reports, and closes
    ''' this form.
    ''' </summary>
    Private Sub ImportTemplatesFromFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImportTemplatesFromFileToolStripMenuItem.Click
        TemplateImportFrm.MdiParent = MdiMainFrm
        TemplateImportFrm.Show()
        ' linkhead is set after Show, so the import form is already visible when it receives
        ' "AccReport".
        TemplateImportFrm.linkhead.Text = "AccReport"
        Me.Close()
    End Sub

    ''' <summary>
    ''' Lets the user edit the selected template outside the program. The .rdlc is renamed to .rdl,
    ''' opened, and after the user confirms it is renamed back.
    ''' </summary>
    Private Sub ReDesignTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReDesignTemplateToolStripMenuItem.Click

        If TemplateCmb.Text = "" Then
            MsgBox("Please Select A Template", vbOKOnly)
        Else
            Dim pth As String = My.Application.Info.DirectoryPath
            ' Templates live in Templates\Reports\AccountsReport under the executable's folder,
            ' named after the combo text plus the extension.
            Dim filesource As String = pth & "\" & "Templates" & "\Reports\AccountsReport\" & TemplateCmb.Text & ".rdlc"
            Dim filedestination As String = pth & "\" & "Templates" & "\Reports\AccountsReport\" & TemplateCmb.Text & ".rdl"
            ' The copy followed by a delete acts as a rename. AllDialogs shows the standard
            ' Windows progress and overwrite prompts.
            FileIO.FileSystem.CopyFile(filesource, filedestination, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
            File.Delete(filesource)
            ' Process.Start with a file path opens it in whatever application Windows associates
            ' with the .rdl extension.
            Process.Start(filedestination)
            ' This modal message is what holds the rename back until the user has finished editing
            ' and clicks OK.
            MsgBox("After finish editing,     1) Select one of another template and click to show. " & _
                   "     2) Select new designed template and click to show. ", MsgBoxStyle.OkOnly)

            ' The combo is checked a second time before renaming back.
            If TemplateCmb.Text = "" Then
                MsgBox("Please Select A Template", vbOKOnly)
            Else
' From here on, any error jumps straight to err_1 and the method ends without a message. Errors in
' the first rename above are not caught by this handler.
On Error GoTo err_1
                Dim pth2 As String = My.Application.Info.DirectoryPath
                Dim filesource2 As String = pth2 & "\" & "Templates" & "\Reports\AccountsReport\" & TemplateCmb.Text & ".rdl"
                Dim filedestination2 As String = pth2 & "\" & "Templates" & "\Reports\AccountsReport\" & TemplateCmb.Text & ".rdlc"
                ' This is the reverse rename, .rdl back to .rdlc, which restores the name that the
                ' delete and refresh commands look for.
                FileIO.FileSystem.CopyFile(filesource2, filedestination2, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
                File.Delete(filesource2)
' err_1 is the common exit for the error jump and the normal path.
err_1:
            End If
        End If
    End Sub

    ''' <summary>
    ''' Passes the header text and the selected template name into TemplateCopyFrm before it is
    ''' shown.
    ''' </summary>
    Private Sub CopyTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyTemplateToolStripMenuItem.Click
        TemplateCopyFrm.TittleHead.Text = "Copy Accounts Report Templates"
        TemplateCopyFrm.PrecentName.Text = TemplateCmb.Text
        ' ShowDialog blocks until the copy form closes. Only then does this form close.
        TemplateCopyFrm.ShowDialog()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Deletes the selected .rdlc template and closes the form.
    ''' </summary>
    Private Sub DeleteTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteTemplateToolStripMenuItem.Click
        If TemplateCmb.Text = "" Then
            MsgBox("Please Select A Template", vbOKOnly)
        Else
' Any error jumps to err_1, which skips both the success message and the close.
On Error GoTo err_1
            Dim pth As String = My.Application.Info.DirectoryPath
            Dim filesource As String = pth & "\" & "Templates" & "\Reports\AccountsReport\" & TemplateCmb.Text & ".rdlc"
            ' File.Delete raises no error when the file is already gone, so the success message
            ' also appears in that case.
            File.Delete(filesource)
            MsgBox("Successfully Deleted.", vbOKOnly)
            Me.Close()
err_1:
        End If
    End Sub

    ''' <summary>
    ''' Turns a leftover .rdl back into the .rdlc template, the same as the second half of the
    ''' redesign command.
    ''' </summary>
    Private Sub RefreshTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RefreshTemplateToolStripMenuItem.Click
        If TemplateCmb.Text = "" Then
            MsgBox("Please Select A Template", vbOKOnly)
        Else
' When there is no .rdl to copy, the error jumps to err_1 and nothing is reported.
On Error GoTo err_1
            Dim pth As String = My.Application.Info.DirectoryPath
            Dim filesource As String = pth & "\" & "Templates" & "\Reports\AccountsReport\" & TemplateCmb.Text & ".rdl"
            Dim filedestination As String = pth & "\" & "Templates" & "\Reports\AccountsReport\" & TemplateCmb.Text & ".rdlc"
            FileIO.FileSystem.CopyFile(filesource, filedestination, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
            File.Delete(filesource)
err_1:
        End If
    End Sub

    ''' <summary>
    ''' Fills TotalDebit in LedgerHeadTbl with each ledger's summed LedDr from LedgerMainTBL, then
    ''' runs CrBTN_Click. CarryCheck picks the start of the range: StartDate when unchecked, OldDate
    ''' when checked. AllCheck picks the branch filter.
    ''' </summary>
    Private Sub DRBtn_Click(sender As Object, e As EventArgs) Handles DRBtn.Click
        ' CarryCheck is tested by two separate Ifs below. Because it is a Boolean, exactly one of
        ' them runs.
        If CarryCheck.Checked = False Then
            If AllCheck.Checked = False Then
                Dim Branch1 As String
                Branch1 = "" & BranchCombo.Text & ""
                Dim upq As String
                upq = " BEGIN"
                Dim upq11 As String
                ' This UPDATE has no WHERE clause, so every LedgerHeadTbl row is rewritten. Each
                ' row's TotalDebit comes from a correlated subquery over LedgerMainTBL. Rows with
                ' no matching entries get NULL.
                upq11 = " UPDATE LedgerHeadTbl SET TotalDebit = (SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch = @Branch and LedDate between @FromDate And @ToDate);"
                Dim upq112 As String
                upq112 = " SET @Counter = @Counter +1"
                Dim upq111 As String
                upq111 = " END"
                Dim uppp As String
                ' The pieces combine into "DECLARE @Counter INT, @Qty INT = 50, SET @Counter = 1,
                ' WHILE @Counter <= @Qty BEGIN UPDATE...; SET @Counter = @Counter +1 END". The
                ' leading spaces keep keywords apart. The UPDATE therefore runs 50 times, with
                ' @Counter going from 1 to 51.
                uppp = "DECLARE @Counter INT" & vbCrLf & "DECLARE @Qty INT = 50" & vbCrLf & "SET @Counter = 1" & vbCrLf & "WHILE @Counter <= @Qty" & upq & upq11 & upq112 & upq111
                ' The connection string is taken from Form1.DTConText at click time, with Persist
                ' Security Info added.
                con250.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
                If con250.State = ConnectionState.Open Then
                    con250.Close()
                End If
                con250.Open()
                cmd250 = con250.CreateCommand
                cmd250.CommandType = CommandType.Text
                cmd250.CommandText = uppp
                cmd250.Parameters.AddWithValue("@Branch", Branch1)
                ' Without CarryCheck, the range starts at StartDate. The carry-forward branch
                ' further down uses OldDate instead.
                cmd250.Parameters.AddWithValue("@FromDate", StartDate.Value.ToString("yyyyMMdd"))
                cmd250.Parameters.AddWithValue("@ToDate", EndDate.Value.ToString("yyyyMMdd"))
                cmd250.ExecuteNonQuery()
                con250.Close()

            Else
                Dim Branch22 As String
                Branch22 = "All Branches"
                Dim upq22 As String
                upq22 = " BEGIN"
                Dim upq112 As String
                ' In all-branch mode the only branch filter is the fixed literal 'All Branches'.
                ' Rows with any other LedBranch value are summed together.
                upq112 = " UPDATE LedgerHeadTbl SET TotalDebit = (SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch <> '" & Branch22 & "' and LedDate between @FromDate And @ToDate);"
                Dim upq1122 As String
                upq1122 = " SET @Counter = @Counter +1"
                Dim upq11122 As String
                upq11122 = " END"
                Dim upppp As String
                upppp = "DECLARE @Counter INT" & vbCrLf & "DECLARE @Qty INT = 50" & vbCrLf & "SET @Counter = 1" & vbCrLf & "WHILE @Counter <= @Qty" & upq22 & upq112 & upq1122 & upq11122
                con250.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
                If con250.State = ConnectionState.Open Then
                    con250.Close()
                End If
                con250.Open()
                cmd250 = con250.CreateCommand
                cmd250.CommandType = CommandType.Text
                cmd250.CommandText = upppp
                cmd250.Parameters.AddWithValue("@FromDate", StartDate.Value.ToString("yyyyMMdd"))
                cmd250.Parameters.AddWithValue("@ToDate", EndDate.Value.ToString("yyyyMMdd"))
                cmd250.ExecuteNonQuery()
                con250.Close()

            End If
            ' This second statement runs after either branch filter. It replaces the NULLs left by
            ' the subquery with 0, so ledgers with no debits in the range show zero.
            con251.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If con251.State = ConnectionState.Open Then
                con251.Close()
            End If
            con251.Open()
            cmd251 = con251.CreateCommand
            cmd251.CommandType = CommandType.Text
            ' The value is the text '0', which SQL Server converts to the column's type.
            cmd251.CommandText = "Update LedgerHeadTbl SET TotalDebit = '0' Where TotalDebit Is NULL;"
            cmd251.ExecuteNonQuery()
            con251.Close()

        End If
        ' With CarryCheck set, the same update runs from OldDate instead of StartDate, so the
        ' totals include entries from before the report start date.
        If CarryCheck.Checked = True Then
            If AllCheck.Checked = False Then
                Dim Branch3 As String
                Branch3 = "" & BranchCombo.Text & ""
                Dim upq3 As String
                upq3 = " BEGIN"
                Dim upq113 As String
                upq113 = " UPDATE LedgerHeadTbl SET TotalDebit = (SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch = @Branch and LedDate between @FromDate And @ToDate);"
                Dim upq1123 As String
                upq1123 = " SET @Counter = @Counter +1"
                Dim upq11123 As String
                upq11123 = " END"
                Dim uppp3 As String
                uppp3 = "DECLARE @Counter INT" & vbCrLf & "DECLARE @Qty INT = 50" & vbCrLf & "SET @Counter = 1" & vbCrLf & "WHILE @Counter <= @Qty" & upq3 & upq113 & upq1123 & upq11123
                con250.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
                If con250.State = ConnectionState.Open Then
                    con250.Close()
                End If
                con250.Open()
                cmd250 = con250.CreateCommand
                cmd250.CommandType = CommandType.Text
                cmd250.CommandText = uppp3
                cmd250.Parameters.AddWithValue("@Branch", Branch3)
                ' OldDate is the same picker the closing stock queries use as their start date.
                cmd250.Parameters.AddWithValue("@FromDate", OldDate.Value.ToString("yyyyMMdd"))
                cmd250.Parameters.AddWithValue("@ToDate", EndDate.Value.ToString("yyyyMMdd"))
                cmd250.ExecuteNonQuery()
                con250.Close()

            Else
                Dim Branch33 As String
                Branch33 = "All Branches"
                Dim upq33 As String
                upq33 = " BEGIN"
                Dim upq123 As String
                upq123 = " UPDATE LedgerHeadTbl SET TotalDebit = (SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch <> '" & Branch33 & "' and LedDate between @FromDate And @ToDate);"
                Dim upq113 As String
                upq113 = " SET @Counter = @Counter +1"
                Dim upq1113 As String
                upq1113 = " END"
                Dim upppp33 As String
                upppp33 = "DECLARE @Counter INT" & vbCrLf & "DECLARE @Qty INT = 50" & vbCrLf & "SET @Counter = 1" & vbCrLf & "WHILE @Counter <= @Qty" & upq33 & upq123 & upq113 & upq1113
                con250.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
                If con250.State = ConnectionState.Open Then
                    con250.Close()
                End If
                con250.Open()
                cmd250 = con250.CreateCommand
                cmd250.CommandType = CommandType.Text
                cmd250.CommandText = upppp33
                cmd250.Parameters.AddWithValue("@FromDate", OldDate.Value.ToString("yyyyMMdd"))
                cmd250.Parameters.AddWithValue("@ToDate", EndDate.Value.ToString("yyyyMMdd"))
                cmd250.ExecuteNonQuery()
                con250.Close()


            End If
            con251.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If con251.State = ConnectionState.Open Then
                con251.Close()
            End If
            con251.Open()
            cmd251 = con251.CreateCommand
            cmd251.CommandType = CommandType.Text
            cmd251.CommandText = "Update LedgerHeadTbl SET TotalDebit = '0' Where TotalDebit Is NULL;"
            cmd251.ExecuteNonQuery()
            con251.Close()

        End If
        ' The credit-side handler runs after TotalDebit has been rebuilt, whatever the state of
        ' CarryCheck.
        CrBTN_Click(sender, e)
    End Sub

End Class
