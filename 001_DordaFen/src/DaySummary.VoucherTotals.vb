' Totals four voucher grids on the day summary form (SalesGrid, DataGridView1, DataGridView2 and
' DataGridView3) column by column and writes each total, formatted, into its own control. Each of
' the four click handlers walks one grid row by row, sums the cells at fixed column positions from
' 9 to 23, sets a bill count from the grid's row count, and then reformats every total with the
' format text held in MdiMainFrm.ComDesimalPlsTextBox. The handlers are chained: salesbtn_Click
' ends by calling SRETURN_Click, which calls purchasebtn_Click, which calls Prtn_Click, which
' passes on to MOPCashSummary_Click. One click on the sales button therefore refreshes every
' section in that order, while a click on a later button refreshes only its own section and those
' after it.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Imports Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6

Partial Public Class DaySummary
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sums ten columns of SalesGrid into the sales controls. Cells are read by position, not by
    ''' column name, and columns 15, 17, 18, 20 and 22 are never summed. The same positions are used
    ''' by all four handlers, so moving a column in one grid means changing its index here and in
    ''' the three handlers below.
    ''' </summary>
    Private Sub salesbtn_Click(sender As Object, e As EventArgs) Handles salesbtn.Click
        'Ssales Excl tax
        Dim saleexcltax As String = 0
        ' The running total is declared as a String that starts at 0, so each += is a late-bound
        ' Visual Basic addition: when the cell holds a number, the text is converted to Double,
        ' the two are added, and the sum is stored back as text. A grid with no rows leaves the
        ' total at 0, which the formatting step below still accepts.
        For ssalecr As Integer = 0 To SalesGrid.RowCount - 1 Step 1
            saleexcltax += Me.SalesGrid.Rows(ssalecr).Cells(9).Value
        Next
        ' The raw, unformatted sum is written here. Every control is formatted together in the
        ' block after the bill count, which reads this text back with CDbl.
        SalesExcltax.Text = saleexcltax

        'Sales Discount
        Dim saleDiscountTotal As String = 0
        For ssalecr As Integer = 0 To SalesGrid.RowCount - 1 Step 1
            saleDiscountTotal += Me.SalesGrid.Rows(ssalecr).Cells(10).Value
        Next
        SaleDiscount.Text = saleDiscountTotal
        'Sales Taxable

        Dim saleTaxableTotal As String = 0
        For ssalecr As Integer = 0 To SalesGrid.RowCount - 1 Step 1
            saleTaxableTotal += Me.SalesGrid.Rows(ssalecr).Cells(11).Value
        Next
        SaleTaxable.Text = saleTaxableTotal
        'Sales nON Taxable

        Dim saleNonTaxableTotal As String = 0
        For ssalecr As Integer = 0 To SalesGrid.RowCount - 1 Step 1
            saleNonTaxableTotal += Me.SalesGrid.Rows(ssalecr).Cells(12).Value
        Next
        SaleNonTaxable.Text = saleNonTaxableTotal
        'Sales tax

        Dim saleTaxTotal As String = 0
        For ssalecr As Integer = 0 To SalesGrid.RowCount - 1 Step 1
            saleTaxTotal += Me.SalesGrid.Rows(ssalecr).Cells(13).Value
        Next
        SaleTax.Text = saleTaxTotal
        'Sales Round

        Dim saleRound As String = 0
        For ssalecr As Integer = 0 To SalesGrid.RowCount - 1 Step 1
            saleRound += Me.SalesGrid.Rows(ssalecr).Cells(14).Value
        Next
        SalesRound.Text = saleRound
        'Sales Net Total

        Dim salenetTotal As String = 0
        For ssalecr As Integer = 0 To SalesGrid.RowCount - 1 Step 1
            ' The net total is taken from column 16 of the grid rather than worked out from the
            ' excluding-tax, discount, tax and round totals above. The label shows whatever the
            ' grid rows hold for that column.
            salenetTotal += Me.SalesGrid.Rows(ssalecr).Cells(16).Value
        Next
        TotalSales.Text = salenetTotal
        'Sales cahScales

        Dim saleCash As String = 0
        For ssalecr As Integer = 0 To SalesGrid.RowCount - 1 Step 1
            ' Cash, bank and credit come from columns 19, 21 and 23, one column apart, so the
            ' split of each bill by payment kind is summed separately from the net total.
            saleCash += Me.SalesGrid.Rows(ssalecr).Cells(19).Value
        Next
        cashsales.Text = saleCash

        'Sales Bank

        Dim saleBank As String = 0
        For ssalecr As Integer = 0 To SalesGrid.RowCount - 1 Step 1
            saleBank += Me.SalesGrid.Rows(ssalecr).Cells(21).Value
        Next
        SalesBank.Text = saleBank

        'Sales credit

        Dim saleCredit As String = 0
        For ssalecr As Integer = 0 To SalesGrid.RowCount - 1 Step 1
            saleCredit += Me.SalesGrid.Rows(ssalecr).Cells(23).Value
        Next
        CreditSales.Text = saleCredit
        'Sales number of Bills
        SalesCount2.Text = SalesGrid.RowCount
        '========

        Dim dpl As String = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
        ' The format string is rebuilt from the current text of MdiMainFrm.ComDesimalPlsTextBox on
        ' every call, so a change in that box shows on the next refresh. For example, with the
        ' text "N2", dpl becomes "{0:N2}", and a sales total of 12345.6 is written as "12,345.60".
        SalesExcltax.Text = String.Format(dpl, CDbl(SalesExcltax.Text))
        ' Removing commas turns "12,345.60" into "12345.60". The displayed totals then carry no
        ' group separators when the current culture uses a comma for grouping. The same
        ' format-then-strip pair is repeated for each of the ten totals below.
        SalesExcltax.Text = SalesExcltax.Text.Replace(",", String.Empty)
        SaleDiscount.Text = String.Format(dpl, CDbl(SaleDiscount.Text))
        SaleDiscount.Text = SaleDiscount.Text.Replace(",", String.Empty)
        SaleTaxable.Text = String.Format(dpl, CDbl(SaleTaxable.Text))
        SaleTaxable.Text = SaleTaxable.Text.Replace(",", String.Empty)
        SaleNonTaxable.Text = String.Format(dpl, CDbl(SaleNonTaxable.Text))
        SaleNonTaxable.Text = SaleNonTaxable.Text.Replace(",", String.Empty)
        SaleTax.Text = String.Format(dpl, CDbl(SaleTax.Text))
        SaleTax.Text = SaleTax.Text.Replace(",", String.Empty)
        SalesRound.Text = String.Format(dpl, CDbl(SalesRound.Text))
        SalesRound.Text = SalesRound.Text.Replace(",", String.Empty)
        TotalSales.Text = String.Format(dpl, CDbl(TotalSales.Text))
        TotalSales.Text = TotalSales.Text.Replace(",", String.Empty)
        cashsales.Text = String.Format(dpl, CDbl(cashsales.Text))
        cashsales.Text = cashsales.Text.Replace(",", String.Empty)
        SalesBank.Text = String.Format(dpl, CDbl(SalesBank.Text))
        SalesBank.Text = SalesBank.Text.Replace(",", String.Empty)
        CreditSales.Text = String.Format(dpl, CDbl(CreditSales.Text))
        CreditSales.Text = CreditSales.Text.Replace(",", String.Empty)
        ' Passes the same sender and event arguments on to the next grid's handler. Because of
        ' this call, the sales button also refreshes DataGridView1, DataGridView2 and
        ' DataGridView3 and finally reaches MOPCashSummary_Click. Removing it would leave the
        ' later sections showing their previous totals.
        SRETURN_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Repeats the SalesGrid steps for DataGridView1, with the same column positions, writing to
    ''' the rtn controls. It runs either from its own SRETURN button or as the second step after
    ''' salesbtn_Click, and in both cases it continues the chain to purchasebtn_Click.
    ''' </summary>
    Private Sub SRETURN_Click(sender As Object, e As EventArgs) Handles SRETURN.Click
        'Ssales Excl tax
        Dim rtnexcltax As String = 0
        ' The loop runs from 0 to RowCount - 1, so every row the grid reports is added. With no
        ' rows the body never runs and the total stays 0.
        For rtncr As Integer = 0 To DataGridView1.RowCount - 1 Step 1
            rtnexcltax += Me.DataGridView1.Rows(rtncr).Cells(9).Value
        Next
        rtnexcluded.Text = rtnexcltax

        'Sales Discount
        Dim rtnDiscountTotal As String = 0
        For rtncr As Integer = 0 To DataGridView1.RowCount - 1 Step 1
            rtnDiscountTotal += Me.DataGridView1.Rows(rtncr).Cells(10).Value
        Next
        rtndiscount.Text = rtnDiscountTotal
        'Sales Taxable

        Dim rtnTaxableTotal As String = 0
        For rtncr As Integer = 0 To DataGridView1.RowCount - 1 Step 1
            rtnTaxableTotal += Me.DataGridView1.Rows(rtncr).Cells(11).Value
        Next
        rtntaxable.Text = rtnTaxableTotal
        'Sales nON Taxable

        Dim rtnNonTaxableTotal As String = 0
        For rtncr As Integer = 0 To DataGridView1.RowCount - 1 Step 1
            rtnNonTaxableTotal += Me.DataGridView1.Rows(rtncr).Cells(12).Value
        Next
        rtnnontaxable.Text = rtnNonTaxableTotal
        'Sales tax

        Dim rtnTaxTotal As String = 0
        For rtncr As Integer = 0 To DataGridView1.RowCount - 1 Step 1
            ' Tax is summed from column 13 exactly as for sales, so the rtn tax total lines up
            ' column for column with the sales tax total above.
            rtnTaxTotal += Me.DataGridView1.Rows(rtncr).Cells(13).Value
        Next
        rtntax.Text = rtnTaxTotal
        'Sales Round

        Dim rtnRoundTotal As String = 0
        For rtncr As Integer = 0 To DataGridView1.RowCount - 1 Step 1
            rtnRoundTotal += Me.DataGridView1.Rows(rtncr).Cells(14).Value
        Next
        rtnround.Text = rtnRoundTotal
        'Sales Net Total

        Dim rtnNetTotalSum As String = 0
        For rtncr As Integer = 0 To DataGridView1.RowCount - 1 Step 1
            ' Like the sales net total, this is read from column 16 and not derived from the other
            ' rtn totals.
            rtnNetTotalSum += Me.DataGridView1.Rows(rtncr).Cells(16).Value
        Next
        rtnnettotal.Text = rtnNetTotalSum
        'Sales cahScales

        Dim rtnCashTotal As String = 0
        For rtncr As Integer = 0 To DataGridView1.RowCount - 1 Step 1
            rtnCashTotal += Me.DataGridView1.Rows(rtncr).Cells(19).Value
        Next
        rtncash.Text = rtnCashTotal

        'Sales Bank

        Dim rtnBankTotal As String = 0
        For rtncr As Integer = 0 To DataGridView1.RowCount - 1 Step 1
            rtnBankTotal += Me.DataGridView1.Rows(rtncr).Cells(21).Value
        Next
        rtnbank.Text = rtnBankTotal

        'Sales credit

        Dim rtnGCredit As String = 0
        For rtncr As Integer = 0 To DataGridView1.RowCount - 1 Step 1
            rtnGCredit += Me.DataGridView1.Rows(rtncr).Cells(23).Value
        Next
        rtncredit.Text = rtnGCredit
        'Sales number of Bills
        rtnnumberbills.Text = DataGridView1.RowCount
        '========

        Dim dpl As String = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
        ' Each rtn total is converted with CDbl and formatted with the same dpl pattern as the
        ' sales section. For example, with "{0:N2}" a sum of 980 becomes "980.00", and there is no
        ' comma to strip at that size.
        rtnexcluded.Text = String.Format(dpl, CDbl(rtnexcluded.Text))
        rtnexcluded.Text = rtnexcluded.Text.Replace(",", String.Empty)
        rtndiscount.Text = String.Format(dpl, CDbl(rtndiscount.Text))
        rtndiscount.Text = rtndiscount.Text.Replace(",", String.Empty)
        rtntaxable.Text = String.Format(dpl, CDbl(rtntaxable.Text))
        rtntaxable.Text = rtntaxable.Text.Replace(",", String.Empty)
        rtnnontaxable.Text = String.Format(dpl, CDbl(rtnnontaxable.Text))
        rtnnontaxable.Text = rtnnontaxable.Text.Replace(",", String.Empty)
        rtntax.Text = String.Format(dpl, CDbl(rtntax.Text))
        rtntax.Text = rtntax.Text.Replace(",", String.Empty)
        rtnround.Text = String.Format(dpl, CDbl(rtnround.Text))
        rtnround.Text = rtnround.Text.Replace(",", String.Empty)
        rtnnettotal.Text = String.Format(dpl, CDbl(rtnnettotal.Text))
        rtnnettotal.Text = rtnnettotal.Text.Replace(",", String.Empty)
        rtncash.Text = String.Format(dpl, CDbl(rtncash.Text))
        rtncash.Text = rtncash.Text.Replace(",", String.Empty)
        rtnbank.Text = String.Format(dpl, CDbl(rtnbank.Text))
        rtnbank.Text = rtnbank.Text.Replace(",", String.Empty)
        rtncredit.Text = String.Format(dpl, CDbl(rtncredit.Text))
        rtncredit.Text = rtncredit.Text.Replace(",", String.Empty)
        ' Continues the chain to purchasebtn_Click with the caller's sender and event arguments.
        ' This keeps the DataGridView2 and DataGridView3 sections in step with whatever triggered
        ' this handler.
        purchasebtn_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Sums the same ten column positions of DataGridView2 into the pur controls and sets
    ''' purnumberofbills from the row count. It runs from its own button or as the third step of the
    ''' chain started by salesbtn_Click.
    ''' </summary>
    Private Sub purchasebtn_Click(sender As Object, e As EventArgs) Handles purchasebtn.Click
        'Ssales Excl tax
        Dim puroexcltax As String = 0
        ' Each column gets its own pass over all rows, so a grid with n rows is walked ten times.
        ' The sums do not depend on the order of the passes.
        For purcr As Integer = 0 To DataGridView2.RowCount - 1 Step 1
            puroexcltax += Me.DataGridView2.Rows(purcr).Cells(9).Value
        Next
        purexcltax.Text = puroexcltax

        'Sales Discount
        Dim purDiscountTotal As String = 0
        For purcr As Integer = 0 To DataGridView2.RowCount - 1 Step 1
            purDiscountTotal += Me.DataGridView2.Rows(purcr).Cells(10).Value
        Next
        purdiscount.Text = purDiscountTotal
        'Sales Taxable

        Dim purTaxableTotal As String = 0
        For purcr As Integer = 0 To DataGridView2.RowCount - 1 Step 1
            purTaxableTotal += Me.DataGridView2.Rows(purcr).Cells(11).Value
        Next
        purtaxable.Text = purTaxableTotal
        'purchage nON Taxable

        Dim purNonTaxableTotal As String = 0
        For purcr As Integer = 0 To DataGridView2.RowCount - 1 Step 1
            purNonTaxableTotal += Me.DataGridView2.Rows(purcr).Cells(12).Value
        Next
        purnontaxable.Text = purNonTaxableTotal
        'purchage tax

        Dim purTaxTotal As String = 0
        For purcr As Integer = 0 To DataGridView2.RowCount - 1 Step 1
            purTaxTotal += Me.DataGridView2.Rows(purcr).Cells(13).Value
        Next
        purtax.Text = purTaxTotal
        'purchage Round

        Dim purRoundTotal As String = 0
        For purcr As Integer = 0 To DataGridView2.RowCount - 1 Step 1
            purRoundTotal += Me.DataGridView2.Rows(purcr).Cells(14).Value
        Next
        purround.Text = purRoundTotal
        'purchage Net Total

        Dim purNetTotalSum As String = 0
        For purcr As Integer = 0 To DataGridView2.RowCount - 1 Step 1
            purNetTotalSum += Me.DataGridView2.Rows(purcr).Cells(16).Value
        Next
        ' The purchase net total is again the sum of column 16 as stored in the grid rows.
        purnettotal.Text = purNetTotalSum
        'purchage cahScales

        Dim purCashTotal As String = 0
        For purcr As Integer = 0 To DataGridView2.RowCount - 1 Step 1
            purCashTotal += Me.DataGridView2.Rows(purcr).Cells(19).Value
        Next
        purcash.Text = purCashTotal

        'purchage Bank

        Dim purBankTotal As String = 0
        For purcr As Integer = 0 To DataGridView2.RowCount - 1 Step 1
            purBankTotal += Me.DataGridView2.Rows(purcr).Cells(21).Value
        Next
        purbank.Text = purBankTotal

        'purchage credit

        Dim purCreditTotal As String = 0
        For purcr As Integer = 0 To DataGridView2.RowCount - 1 Step 1
            purCreditTotal += Me.DataGridView2.Rows(purcr).Cells(23).Value
        Next
        purcredit.Text = purCreditTotal
        'purchage number of Bills
        purnumberofbills.Text = DataGridView2.RowCount
        '========

        Dim dpl As String = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
        ' The purchase totals are formatted only after all ten sums and the bill count are
        ' written. Each CDbl therefore reads a complete raw sum, never a half-formatted value.
        purexcltax.Text = String.Format(dpl, CDbl(purexcltax.Text))
        purexcltax.Text = purexcltax.Text.Replace(",", String.Empty)
        purdiscount.Text = String.Format(dpl, CDbl(purdiscount.Text))
        purdiscount.Text = purdiscount.Text.Replace(",", String.Empty)
        purtaxable.Text = String.Format(dpl, CDbl(purtaxable.Text))
        purtaxable.Text = purtaxable.Text.Replace(",", String.Empty)
        purnontaxable.Text = String.Format(dpl, CDbl(purnontaxable.Text))
        purnontaxable.Text = purnontaxable.Text.Replace(",", String.Empty)
        purtax.Text = String.Format(dpl, CDbl(purtax.Text))
        purtax.Text = purtax.Text.Replace(",", String.Empty)
        purround.Text = String.Format(dpl, CDbl(purround.Text))
        purround.Text = purround.Text.Replace(",", String.Empty)
        purnettotal.Text = String.Format(dpl, CDbl(purnettotal.Text))
        purnettotal.Text = purnettotal.Text.Replace(",", String.Empty)
        purcash.Text = String.Format(dpl, CDbl(purcash.Text))
        purcash.Text = purcash.Text.Replace(",", String.Empty)
        purbank.Text = String.Format(dpl, CDbl(purbank.Text))
        purbank.Text = purbank.Text.Replace(",", String.Empty)
        purcredit.Text = String.Format(dpl, CDbl(purcredit.Text))
        purcredit.Text = purcredit.Text.Replace(",", String.Empty)
        ' Calls Prtn_Click so that the DataGridView3 section is refreshed right after the purchase
        ' section, with the same sender and event arguments.
        Prtn_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Last of the four totalling handlers. It sums the same ten column positions of DataGridView3
    ''' into the pr controls and sets prnofbills from the row count. It then hands control on to
    ''' MOPCashSummary_Click instead of to another grid.
    ''' </summary>
    Private Sub Prtn_Click(sender As Object, e As EventArgs) Handles Prtn.Click
        'Ssales Excl tax
        Dim prorexcltax As String = 0
        ' Same row-by-row accumulation as the other grids. An empty DataGridView3 gives 0 in every
        ' pr control and 0 in prnofbills.
        For prcr As Integer = 0 To DataGridView3.RowCount - 1 Step 1
            prorexcltax += Me.DataGridView3.Rows(prcr).Cells(9).Value
        Next
        prexcltax.Text = prorexcltax

        'Sales Discount
        Dim prDiscountTotal As String = 0
        For prcr As Integer = 0 To DataGridView3.RowCount - 1 Step 1
            prDiscountTotal += Me.DataGridView3.Rows(prcr).Cells(10).Value
        Next
        prdiscount.Text = prDiscountTotal
        'Sales Taxable

        Dim prTaxableTotal As String = 0
        For prcr As Integer = 0 To DataGridView3.RowCount - 1 Step 1
            prTaxableTotal += Me.DataGridView3.Rows(prcr).Cells(11).Value
        Next
        prtaxable.Text = prTaxableTotal
        'Sales nON Taxable

        Dim prNonTaxableTotal As String = 0
        For prcr As Integer = 0 To DataGridView3.RowCount - 1 Step 1
            prNonTaxableTotal += Me.DataGridView3.Rows(prcr).Cells(12).Value
        Next
        prnontaxable.Text = prNonTaxableTotal
        'Sales tax

        Dim prTaxTotal As String = 0
        For prcr As Integer = 0 To DataGridView3.RowCount - 1 Step 1
            prTaxTotal += Me.DataGridView3.Rows(prcr).Cells(13).Value
        Next
        prtax.Text = prTaxTotal
        'Sales Round

        Dim prRoundTotal As String = 0
        For prcr As Integer = 0 To DataGridView3.RowCount - 1 Step 1
            prRoundTotal += Me.DataGridView3.Rows(prcr).Cells(14).Value
        Next
        prround.Text = prRoundTotal
        'Sales Net Total

        Dim prNetTotalSum As String = 0
        For prcr As Integer = 0 To DataGridView3.RowCount - 1 Step 1
            prNetTotalSum += Me.DataGridView3.Rows(prcr).Cells(16).Value
        Next
        prnettotal.Text = prNetTotalSum
        'Sales cahScales

        Dim prCashTotal As String = 0
        For prcr As Integer = 0 To DataGridView3.RowCount - 1 Step 1
            prCashTotal += Me.DataGridView3.Rows(prcr).Cells(19).Value
        Next
        prcash.Text = prCashTotal

        'Sales Bank

        Dim prBankTotal As String = 0
        For prcr As Integer = 0 To DataGridView3.RowCount - 1 Step 1
            prBankTotal += Me.DataGridView3.Rows(prcr).Cells(21).Value
        Next
        prbank.Text = prBankTotal

        'Sales credit

        Dim prCreditTotal As String = 0
        For prcr As Integer = 0 To DataGridView3.RowCount - 1 Step 1
            ' Credit is column 23, the highest position any handler reads, so every grid passed to
            ' these handlers needs at least 24 columns for this read.
            prCreditTotal += Me.DataGridView3.Rows(prcr).Cells(23).Value
        Next
        prcredit.Text = prCreditTotal
        'Sales number of Bills
        prnofbills.Text = DataGridView3.RowCount
        '========

        Dim dpl As String = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
        ' As in the other sections, each total is converted with CDbl, formatted with the decimal
        ' pattern, and stripped of commas before display.
        prexcltax.Text = String.Format(dpl, CDbl(prexcltax.Text))
        prexcltax.Text = prexcltax.Text.Replace(",", String.Empty)
        prdiscount.Text = String.Format(dpl, CDbl(prdiscount.Text))
        prdiscount.Text = prdiscount.Text.Replace(",", String.Empty)
        prtaxable.Text = String.Format(dpl, CDbl(prtaxable.Text))
        prtaxable.Text = prtaxable.Text.Replace(",", String.Empty)
        prnontaxable.Text = String.Format(dpl, CDbl(prnontaxable.Text))
        prnontaxable.Text = prnontaxable.Text.Replace(",", String.Empty)
        prtax.Text = String.Format(dpl, CDbl(prtax.Text))
        prtax.Text = prtax.Text.Replace(",", String.Empty)
        prround.Text = String.Format(dpl, CDbl(prround.Text))
        prround.Text = prround.Text.Replace(",", String.Empty)
        prnettotal.Text = String.Format(dpl, CDbl(prnettotal.Text))
        prnettotal.Text = prnettotal.Text.Replace(",", String.Empty)
        prcash.Text = String.Format(dpl, CDbl(prcash.Text))
        prcash.Text = prcash.Text.Replace(",", String.Empty)
        prbank.Text = String.Format(dpl, CDbl(prbank.Text))
        prbank.Text = prbank.Text.Replace(",", String.Empty)
        prcredit.Text = String.Format(dpl, CDbl(prcredit.Text))
        prcredit.Text = prcredit.Text.Replace(",", String.Empty)
        ' Passed the same sender and event arguments, MOPCashSummary_Click runs only after all
        ' four grid sections have been totalled and formatted, whether the chain began at
        ' salesbtn_Click or at this handler's own button.
        MOPCashSummary_Click(sender, e)
    End Sub

End Class
