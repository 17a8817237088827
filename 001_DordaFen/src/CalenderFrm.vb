Imports System.Drawing
Imports System.Windows.Forms

Partial Public Class CalenderFrm
    Inherits Form

    Private selectedDate As DateTime = DateTime.Today
    Private currentMonth As Integer = DateTime.Today.Month
    Private currentYear As Integer = DateTime.Today.Year

    Private Sub CalenderFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Set form properties
        Me.Text = "Custom Calendar"
        Me.Size = New Size(400, 400)
    End Sub

    Private Sub CalenderFrm_Paint(sender As Object, e As PaintEventArgs) Handles MyBase.Paint
        Dim g As Graphics = e.Graphics

        ' Define the dimensions of the calendar
        Dim cellWidth As Integer = 50
        Dim cellHeight As Integer = 50
        Dim Marginleft As Integer = 20

        Dim currentY As Integer = cellWidth

        ' Draw the month name as a header
        Dim monthFont As New Font("Arial", 14, FontStyle.Bold)
        g.DrawString($"{New DateTime(currentYear, currentMonth, 1).ToString("MMMM yyyy")}", monthFont, Brushes.Black, Marginleft + 60, 10)

        ' Draw day names as column headers
        Dim dayNames = {"Sun", "Mon", "Tue", "Wed", "Thu", "Fri", "Sat"}
        Dim dayFont As New Font("Arial", 10, FontStyle.Bold)

        For i As Integer = 0 To 6
            ' Cell width and height are both 50 and are used interchangeably, so changing only one
            ' would misalign the columns.
            g.DrawString(dayNames(i), dayFont, Brushes.Black, Marginleft + i * cellHeight + 10, currentY)
        Next

        ' Determine the first day of the current month and the total days in the month
        Dim firstDayOfMonth As New DateTime(currentYear, currentMonth, 1)
        Dim totalDaysInMonth As Integer = DateTime.DaysInMonth(currentYear, currentMonth)

        ' Determine the starting position for drawing days
        Dim startX As Integer = Marginleft + CInt(firstDayOfMonth.DayOfWeek) * cellHeight
        Dim startY As Integer = currentY + 30

        ' Draw each day of the month in cells
        Dim dayNumberFont As New Font("Arial", 10, FontStyle.Regular)

        For day As Integer = 1 To totalDaysInMonth
            Dim cellRect As New Rectangle(startX, startY, cellHeight, cellHeight)

            ' Highlight the selected date
            If selectedDate.Year = currentYear AndAlso selectedDate.Month = currentMonth AndAlso selectedDate.Day = day Then
                g.FillRectangle(Brushes.LightBlue, cellRect)
            End If

            ' Draw cell border
            g.DrawRectangle(Pens.Black, cellRect)

            ' Draw day number
            g.DrawString(day.ToString(), dayNumberFont, Brushes.Black, startX + 15, startY + 15)

            ' Move to the next column
            startX += cellHeight

            ' Wrap to the next row after 7 days (a week)
            If startX >= Marginleft + 7 * cellHeight Then
                startX = Marginleft
                startY += cellHeight
            End If
        Next

        monthFont.Dispose()
        dayFont.Dispose()
        dayNumberFont.Dispose()
    End Sub
    Private Sub CalenderFrm_MouseClick(sender As Object, e As MouseEventArgs) Handles MyBase.MouseClick
        Dim cellWidth As Integer = 50
        Dim marginLeft As Integer = 20
        ' These values must match the Paint layout, where the grid top is 50 + 30 = 80 and cells
        ' are 50 pixels square.
        Dim startY As Integer = 80 ' Adjust as necessary for the header height + spacing

        ' Integer division truncates toward zero, so clicks in the left margin or just above the
        ' grid still give index 0; the check below rejects them by their pixel position.
        Dim columnIndex As Integer = (e.X - marginLeft) \ cellWidth
        Dim rowIndex As Integer = (e.Y - startY) \ cellWidth

        ' Ensure the click is within the grid bounds
        If e.X >= marginLeft AndAlso e.Y >= startY AndAlso columnIndex >= 0 AndAlso columnIndex < 7 AndAlso rowIndex >= 0 Then
            Dim firstDayOfMonth As New DateTime(currentYear, currentMonth, 1)
            Dim firstDayOfWeek As Integer = CInt(firstDayOfMonth.DayOfWeek)

            ' With the first day on Wednesday (3), row 0 column 5 gives 0 * 7 + 5 - 3 + 1 = 3.
            ' Blank cells before day 1 give zero or less and cells after the last day exceed the
            ' month length, and both are rejected below.
            Dim selectedDay As Integer = rowIndex * 7 + columnIndex - firstDayOfWeek + 1

            ' Check if the selected day is within the valid range for the current month
            If selectedDay > 0 AndAlso selectedDay <= DateTime.DaysInMonth(currentYear, currentMonth) Then
                selectedDate = New DateTime(currentYear, currentMonth, selectedDay)
                Me.Invalidate() ' Redraw the calendar
            End If
        End If
    End Sub
    Private Sub CalenderFrm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Left Then
            ' Move to the previous month
            currentMonth -= 1
            If currentMonth < 1 Then
                currentMonth = 12
                currentYear -= 1
            End If
        ElseIf e.KeyCode = Keys.Right Then
            ' Move to the next month
            currentMonth += 1
            If currentMonth > 12 Then
                currentMonth = 1
                currentYear += 1
            End If
        End If
        Me.Invalidate() ' Redraw the calendar
    End Sub
    <STAThread>
    Public Shared Sub Main()
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)
        Application.Run(New CalenderFrm())
    End Sub
End Class
