' Lets the window be dragged by its title label and prepares the form's data when it loads. Mouse
' down records the cursor's offset from the window's top-left corner, mouse move keeps that offset
' while drag is set, and mouse up ends the drag.
Partial Class JournalAdvFrm

    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer

    Private Sub TittleHead_MouseDown(sender As Object, e As MouseEventArgs) Handles TittleHead.MouseDown
        drag = True
        ' The offset keeps the window from jumping under the cursor. For example, cursor X 500
        ' with Left 400 stores 100.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub TittleHead_MouseMove(sender As Object, e As MouseEventArgs) Handles TittleHead.MouseMove
        If drag Then
            ' Continuing the example, a cursor moved to X 650 gives Left 550.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub TittleHead_MouseUp(sender As Object, e As MouseEventArgs) Handles TittleHead.MouseUp
        drag = False
    End Sub


    Private Sub JournalAdvFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection strings must be set before the Fill calls below so the tables are read
        ' from the main window's database.
        VoucherSettingTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        LedgerHeadTblTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        UsrPrmissTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text

        ' Mono binds a control only if a binding context reaches it when the binding is added; the
        ' boxes of GroupBox1 and GroupBox4 got their bindings inside the group before it joined the
        ' form, so they are added again here.
        For Each c As Control In GroupBox1.Controls.Cast(Of Control)().Concat(GroupBox4.Controls.Cast(Of Control)())
            ' The bindings are copied to a list first, because clearing the collection would
            ' otherwise lose them.
            Dim bindings = c.DataBindings.Cast(Of Binding)().ToList()
            c.DataBindings.Clear()
            bindings.ForEach(AddressOf c.DataBindings.Add)
        Next

        Me.VoucherSettingTBLTableAdapter.Fill(Me.DordaFenDBDataSet.VoucherSettingTBL)
        Me.LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)
        Me.UsrPrmissTableAdapter.Fill(Me.DordaFenDBDataSet.UsrPrmiss)

        ' Both dates take the login transaction date only in this mode. Otherwise they keep their
        ' current values.
        If MdiMainFrm.TrdtSelectTXT.Text = "Login Date" Then
            VCDate.Value = MdiMainFrm.TransactionsDate.Value
            PostingDate.Value = MdiMainFrm.TransactionsDate.Value
        End If

        LedgerHeadTblBindingSource2.Filter = ("LedLedgerType = 'Employee'")

        Timer1.Enabled = True
    End Sub
End Class
