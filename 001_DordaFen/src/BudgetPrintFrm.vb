''' <summary>
''' Prints a budget: its period and amounts from BudgetMain and the ledgers assigned to it from
''' BudgetAssign (assigned, consumed and balance), for the current branch. BudgetAssign sets the
''' budget name in BudNameTxt and opens the form as a dialog; the table is shown and printed
''' through a print preview.
''' </summary>
Public Class BudgetPrintFrm

    ''' <summary>
    ''' Holds the ledger rows from BudgetAssign plus one appended total row; the grid and the
    ''' printed pages both read from this table.
    ''' </summary>
    Private Lines As New DataTable
    ''' <summary>
    ''' Stays empty when no BudgetMain row matches the name and branch, so the grid label and the
    ''' printed line then show no period or amount.
    ''' </summary>
    Private Heading As String = ""
    ''' <summary>
    ''' Index of the next row of Lines to print, kept between PrintPage calls so a following page
    ''' continues where the previous one stopped.
    ''' </summary>
    Private PrintRow As Integer

    ' The default instance stays alive between dialogs, so the budget is read each time it is shown.
    Private Sub BudgetPrintFrm_VisibleChanged(sender As Object, e As EventArgs) Handles MyBase.VisibleChanged
        If Not Visible Then Exit Sub
        ' A new table is needed because the previous showing left its rows and total row in Lines,
        ' and Fill would add to them.
        Lines = New DataTable
        Heading = ""
        Using con As New SqlClient.SqlConnection(Form1.DTConText.Text)
            Dim cmd As SqlClient.SqlCommand = con.CreateCommand
            cmd.CommandText = "SELECT BudgetDescription, BudgetStartDT, BudgetEndDT, BudgetAmt FROM BudgetMain WHERE BudgetName = @Name AND BudMainBranch = @Branch"
            cmd.Parameters.AddWithValue("@Name", BudNameTxt.Text)
            cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
            Dim Budget As New DataTable
            Dim da As New SqlClient.SqlDataAdapter(cmd)
            da.Fill(Budget)
            If Budget.Rows.Count > 0 Then
                Dim r As DataRow = Budget.Rows(0)
                ' The amount is written with two decimals, so a BudgetAmt of 1500 appears as
                ' "Budget: 1500.00".
                Heading = Convert.ToString(r("BudgetDescription")) & "   Period: " & String.Format("{0:dd/MM/yyyy} - {1:dd/MM/yyyy}", r("BudgetStartDT"), r("BudgetEndDT")) & "   Budget: " & String.Format("{0:0.00}", r("BudgetAmt"))
            End If

            cmd = con.CreateCommand
            ' The column aliases are the names the total loop, the grid and PrintPage use, and
            ' their order makes Assigned, Consumed and Balance indexes 1 to 3.
            cmd.CommandText = "SELECT BudgetAssiLedger AS Ledger, BudgetAssiAssignedAmt AS Assigned, BudgetAssiConsumendAmt AS Consumed, BudgetAssiBalanceAmt AS Balance FROM BudgetAssign WHERE BudgetAssignName = @Name AND BudAssignBranch = @Branch ORDER BY BDAID"
            cmd.Parameters.AddWithValue("@Name", BudNameTxt.Text)
            cmd.Parameters.AddWithValue("@Branch", MdiMainFrm.branchlbl.Text)
            da = New SqlClient.SqlDataAdapter(cmd)
            da.Fill(Lines)
        End Using

        ' Each amount column is summed with null cells skipped, so ledgers assigned 100, null and
        ' 250 give a total of 350.
        Dim Total As DataRow = Lines.NewRow()
        Total("Ledger") = "Total"
        For Each c As String In {"Assigned", "Consumed", "Balance"}
            Dim Sum As Decimal = 0
            For Each r As DataRow In Lines.Rows
                If Not IsDBNull(r(c)) Then Sum += CDec(r(c))
            Next
            Total(c) = Sum
        Next
        ' The total is added as the last row, which PrintPage relies on to print it in bold.
        Lines.Rows.Add(Total)
        HeadingLbl.Text = Heading
        BudgetGrid.DataSource = Lines
    End Sub

    Private Sub PrintBtn_Click(sender As Object, e As EventArgs) Handles PrintBtn.Click
        PrintRow = 0
        PrintPreviewDialog1.Document = PrintDocument1
        PrintPreviewDialog1.ShowDialog(Me)
    End Sub

    Private Sub PrintDocument1_BeginPrint(sender As Object, e As Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        ' Reset here as well because the preview renders the pages first and printing from the
        ' preview runs the document again, which would otherwise start past the last row.
        PrintRow = 0
    End Sub

    ' One line per ledger, in four columns: ledger, assigned, consumed, balance.
    Private Sub PrintDocument1_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim Body As New Font("Arial", 10)
        Dim Bold As New Font("Arial", 10, FontStyle.Bold)
        Dim x As Single = e.MarginBounds.Left
        Dim y As Single = e.MarginBounds.Top
        Dim w As Single = e.MarginBounds.Width
        ' With a margin width of 600 the columns start 0, 276, 384 and 492 units in; each amount
        ' column is 108 wide and right-aligned, so the last one ends at the right margin.
        Dim Cols As Single() = {x, x + w * 0.46F, x + w * 0.64F, x + w * 0.82F}
        Dim AlignRight As New StringFormat With {.Alignment = StringAlignment.Far}

        e.Graphics.DrawString("Budget: " & BudNameTxt.Text, New Font("Arial", 14, FontStyle.Bold), Brushes.Black, x, y)
        y += 28
        e.Graphics.DrawString(MdiMainFrm.branchlbl.Text & "   " & Heading, Body, Brushes.Black, x, y)
        y += 28
        Dim Titles As String() = {"Ledger", "Assigned", "Consumed", "Balance"}
        For i As Integer = 0 To 3
            If i = 0 Then
                e.Graphics.DrawString(Titles(i), Bold, Brushes.Black, Cols(i), y)
            Else
                e.Graphics.DrawString(Titles(i), Bold, Brushes.Black, New RectangleF(Cols(i), y, w * 0.18F, 20), AlignRight)
            End If
        Next
        y += 20
        e.Graphics.DrawLine(Pens.Black, x, y, x + w, y)
        y += 4

        While PrintRow < Lines.Rows.Count
            ' When the next 20-unit line would cross the bottom margin, another page is requested;
            ' that page draws the headings again and resumes at PrintRow.
            If y + 20 > e.MarginBounds.Bottom Then
                e.HasMorePages = True
                Exit Sub
            End If
            Dim r As DataRow = Lines.Rows(PrintRow)
            Dim f As Font = If(PrintRow = Lines.Rows.Count - 1, Bold, Body)
            e.Graphics.DrawString(Convert.ToString(r("Ledger")), f, Brushes.Black, New RectangleF(Cols(0), y, w * 0.46F, 20))
            For i As Integer = 1 To 3
                ' r(i) reads the amount columns by position, which follows the column order of the
                ' second SELECT.
                e.Graphics.DrawString(String.Format("{0:0.00}", r(i)), f, Brushes.Black, New RectangleF(Cols(i), y, w * 0.18F, 20), AlignRight)
            Next
            y += 20
            PrintRow += 1
        End While
        e.HasMorePages = False
    End Sub

    Private Sub CloseBtn_Click(sender As Object, e As EventArgs) Handles CloseBtn.Click
        ' Closing hides the default instance, and the next showing reloads the budget through
        ' VisibleChanged.
        Me.Close()
    End Sub
End Class
