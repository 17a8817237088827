Namespace Global.DordaFen
Partial Public Class FinanceReportFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Choosing a statement builds it: the title goes to pvtittle and SetTittle stores it with the
    ''' period in ReportTittle, then ClearTbl fills and builds the checked statement. The radio that
    ''' loses its check does nothing.
    ''' </summary>
    Private Sub ReportRadio_CheckedChanged(sender As Object, e As EventArgs) Handles TbRadio.CheckedChanged, PLRadio.CheckedChanged, BSRadio.CheckedChanged
        If Not CType(sender, RadioButton).Checked Then Exit Sub
        If TbRadio.Checked Then pvtittle.Text = "Trial Balance"
        If PLRadio.Checked Then pvtittle.Text = "Profit And Loss Account"
        If BSRadio.Checked Then pvtittle.Text = "Balance Sheet"
        SetTittle()
    End Sub

    ''' <summary>
    ''' Moves the dates to the period of as many days that ends the day before StartDate and builds
    ''' the profit and loss account for it.
    ''' </summary>
    Private Sub PandLPreviousPeriod_Click(sender As Object, e As EventArgs) Handles PandLPreviousPeriod.Click
        Dim days As Integer = (EndDate.Value.Date - StartDate.Value.Date).Days
        EndDate.Value = StartDate.Value.AddDays(-1)
        StartDate.Value = EndDate.Value.AddDays(-days)
        If PLRadio.Checked Then
            SetTittle()
        Else
            PLRadio.Checked = True
        End If
    End Sub

End Class
End Namespace
