' Builds a per-item profit view from the rows of MainTransaction2's transactions grid, which is
' only read. Window activation and each radio button clear DataGridView1 and refill it with item,
' quantity, a unit cost taken from one of three source cells (falling back to cell 50), and cell
' 31 minus cell 33. Each refill then calls CalculateLineProfit, which derives two more columns and
' writes their sum to ProfitTxt. DataGridView1 needs at least six columns, since refills fill
' indexes 0 to 3 and the calculation writes indexes 4 and 5.
Namespace Global.DordaFen
Public Class ShowProfitFrm
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
    Private Sub ShowProfitFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Keeps this window above the others, including the transactions form it reads from, while
        ' it is open.
        TopMost = True
    End Sub

    ''' <summary>
    ''' Activated fires every time the window regains focus, so the grid is rebuilt each time. It
    ''' uses the cost cell of the checked radio button, or cell 127 when none is checked.
    ''' </summary>
    Private Sub ShowProfitFrm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated

        ' Clearing first makes each rebuild replace the previous rows instead of appending, so
        ' refocusing the window never duplicates lines.
        DataGridView1.Rows.Clear()

        For Each row As DataGridViewRow In MainTransaction2.TransactionsTBLDataGridView.Rows
            ' The grid's placeholder row for new entries holds no transaction, so it is skipped.
            If row.IsNewRow Then Continue For

            Dim item = row.Cells(15).Value
            Dim qty = row.Cells(28).Value

            ' نحاول نجيب العمود الجديد أولاً
            Dim UCost = row.Cells(If(RadioButton2.Checked, 123, If(RadioButton3.Checked, 125, 127))).Value
            ' Val returns 0 for text that does not start with a number, so a blank, non-numeric or
            ' zero cost all fall back to cell 50.
            If UCost Is Nothing OrElse IsDBNull(UCost) OrElse Val(UCost.ToString()) = 0 Then
                ' لو العمود الجديد فاضي أو صفر، نجيب العمود القديم
                UCost = row.Cells(50).Value
            End If

            Dim Usale As Decimal = 0
            Dim UProfit As Decimal = 0

            ' تحقق إن القيم مش null أو DBNull
            If row.Cells(31).Value IsNot Nothing AndAlso Not IsDBNull(row.Cells(31).Value) Then
                ' If parsing fails, TryParse leaves the target at 0, so an unreadable sale value
                ' counts as zero instead of throwing.
                Decimal.TryParse(row.Cells(31).Value.ToString(), Usale)
            End If

            If row.Cells(33).Value IsNot Nothing AndAlso Not IsDBNull(row.Cells(33).Value) Then
                Decimal.TryParse(row.Cells(33).Value.ToString(), UProfit)
            End If

            ' Example: cell 31 holding 10 and cell 33 holding 7 give 3, which is stored in column
            ' 3 of the new row.
            Dim Profit As Decimal = Usale - UProfit

            ' Values fill columns 0 to 3 in this order: item, quantity, unit cost, difference;
            ' CalculateLineProfit depends on these positions.
            DataGridView1.Rows.Add(item, qty, UCost, Profit)
        Next
        CalculateLineProfit()
    End Sub

    ''' <summary>
    ''' Runs after every refill. Column 4 becomes column 3 minus the unit cost, and column 5
    ''' multiplies that by the quantity; for example, difference 3, cost 1 and quantity 4 give 2 and
    ''' then 8. Val treats empty or non-numeric cells as 0.
    ''' </summary>
    Private Function CalculateLineProfit()

        For Each row As DataGridViewRow In DataGridView1.Rows
            If row.IsNewRow Then Continue For

            ' احسب Profit
            row.Cells(4).Value = Val(row.Cells(3).Value) - Val(row.Cells(2).Value)
            row.Cells(5).Value = Val(row.Cells(4).Value) * Val(row.Cells(1).Value)

        Next

        'Show Totals

        Dim Total As Decimal = 0

        ' A second pass sums column 5, and any cell whose text does not parse adds 0.
        For Each row As DataGridViewRow In DataGridView1.Rows
            If row.IsNewRow Then Continue For

            Dim lineProfit As Decimal = 0
            Decimal.TryParse(Convert.ToString(row.Cells(5).Value), lineProfit)

            Total += lineProfit
        Next

        ' Shows the total with three decimal places and the current culture's group separators.
        ProfitTxt.Text = Total.ToString("N3")

    End Function

    ''' <summary>
    ''' CheckedChanged fires for the button being checked and also for the one being unchecked, so
    ''' switching buttons runs a rebuild in each of the two handlers; this handler always prefers
    ''' cell 127.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged

        DataGridView1.Rows.Clear()

        For Each row As DataGridViewRow In MainTransaction2.TransactionsTBLDataGridView.Rows
            If row.IsNewRow Then Continue For

            Dim item = row.Cells(15).Value
            Dim qty = row.Cells(28).Value

            ' نحاول نجيب العمود الجديد أولاً
            Dim UCost = row.Cells(127).Value
            ' Uses the same fallback to cell 50 as the Activated handler.
            If UCost Is Nothing OrElse IsDBNull(UCost) OrElse Val(UCost.ToString()) = 0 Then
                ' لو العمود الجديد فاضي أو صفر، نجيب العمود القديم
                UCost = row.Cells(50).Value
            End If

            Dim Usale As Decimal = 0
            Dim UProfit As Decimal = 0

            ' تحقق إن القيم مش null أو DBNull
            If row.Cells(31).Value IsNot Nothing AndAlso Not IsDBNull(row.Cells(31).Value) Then
                Decimal.TryParse(row.Cells(31).Value.ToString(), Usale)
            End If

            If row.Cells(33).Value IsNot Nothing AndAlso Not IsDBNull(row.Cells(33).Value) Then
                Decimal.TryParse(row.Cells(33).Value.ToString(), UProfit)
            End If

            Dim Profit As Decimal = Usale - UProfit

            DataGridView1.Rows.Add(item, qty, UCost, Profit)
        Next
        CalculateLineProfit()
    End Sub

    ''' <summary>
    ''' Same rebuild as the other handlers, with cell 123 as the preferred cost source.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged

        DataGridView1.Rows.Clear()

        For Each row As DataGridViewRow In MainTransaction2.TransactionsTBLDataGridView.Rows
            If row.IsNewRow Then Continue For

            Dim item = row.Cells(15).Value
            Dim qty = row.Cells(28).Value

            ' نحاول نجيب العمود الجديد أولاً
            Dim UCost = row.Cells(123).Value
            If UCost Is Nothing OrElse IsDBNull(UCost) OrElse Val(UCost.ToString()) = 0 Then
                ' لو العمود الجديد فاضي أو صفر، نجيب العمود القديم
                UCost = row.Cells(50).Value
            End If

            Dim Usale As Decimal = 0
            Dim UProfit As Decimal = 0

            ' تحقق إن القيم مش null أو DBNull
            If row.Cells(31).Value IsNot Nothing AndAlso Not IsDBNull(row.Cells(31).Value) Then
                Decimal.TryParse(row.Cells(31).Value.ToString(), Usale)
            End If

            If row.Cells(33).Value IsNot Nothing AndAlso Not IsDBNull(row.Cells(33).Value) Then
                Decimal.TryParse(row.Cells(33).Value.ToString(), UProfit)
            End If

            Dim Profit As Decimal = Usale - UProfit

            DataGridView1.Rows.Add(item, qty, UCost, Profit)
        Next
        CalculateLineProfit()
    End Sub

    ''' <summary>
    ''' Same rebuild, preferring cell 125 for the unit cost.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        DataGridView1.Rows.Clear()

        For Each row As DataGridViewRow In MainTransaction2.TransactionsTBLDataGridView.Rows
            If row.IsNewRow Then Continue For

            Dim item = row.Cells(15).Value
            Dim qty = row.Cells(28).Value

            ' نحاول نجيب العمود الجديد أولاً
            Dim UCost = row.Cells(125).Value
            If UCost Is Nothing OrElse IsDBNull(UCost) OrElse Val(UCost.ToString()) = 0 Then
                ' لو العمود الجديد فاضي أو صفر، نجيب العمود القديم
                UCost = row.Cells(50).Value
            End If

            Dim Usale As Decimal = 0
            Dim UProfit As Decimal = 0

            ' تحقق إن القيم مش null أو DBNull
            If row.Cells(31).Value IsNot Nothing AndAlso Not IsDBNull(row.Cells(31).Value) Then
                Decimal.TryParse(row.Cells(31).Value.ToString(), Usale)
            End If

            If row.Cells(33).Value IsNot Nothing AndAlso Not IsDBNull(row.Cells(33).Value) Then
                Decimal.TryParse(row.Cells(33).Value.ToString(), UProfit)
            End If

            Dim Profit As Decimal = Usale - UProfit

            DataGridView1.Rows.Add(item, qty, UCost, Profit)
        Next
        ' The grid and total shown afterwards are those of whichever rebuild ran last.
        CalculateLineProfit()
    End Sub
End Class
End Namespace
