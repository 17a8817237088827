Partial Class JournalAdvFrm

    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer

    Private Sub TittleHead_MouseDown(sender As Object, e As MouseEventArgs) Handles TittleHead.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub TittleHead_MouseMove(sender As Object, e As MouseEventArgs) Handles TittleHead.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub TittleHead_MouseUp(sender As Object, e As MouseEventArgs) Handles TittleHead.MouseUp
        drag = False
    End Sub


    Private Sub JournalAdvFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        VoucherSettingTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        LedgerHeadTblTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        UsrPrmissTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text

        Me.VoucherSettingTBLTableAdapter.Fill(Me.DordaFenDBDataSet.VoucherSettingTBL)
        Me.LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)
        Me.UsrPrmissTableAdapter.Fill(Me.DordaFenDBDataSet.UsrPrmiss)

        If MdiMainFrm.TrdtSelectTXT.Text = "Login Date" Then
            VCDate.Value = MdiMainFrm.TransactionsDate.Value
            PostingDate.Value = MdiMainFrm.TransactionsDate.Value
        End If

        LedgerHeadTblBindingSource2.Filter = ("LedLedgerType = 'Employee'")

        Timer1.Enabled = True
    End Sub
End Class
