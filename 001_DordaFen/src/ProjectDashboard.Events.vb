' Event handlers for the project dashboard's action buttons. The four voucher buttons and the
' delete button each check a permission first. They share con21 and cmd21 to read the current
' user's PView for one named voucher from UsrPrmiss, and put the result in newpermission. They
' stop on "Block" or when no project number is loaded. After that they open a shared MDI child
' form, setting its title text after Show so the form knows which voucher it is handling, or, for
' delete, remove the project and rebuild the form. Entering a grid cell re-runs calcbtn_Click for
' the newly current row.
Partial Class ProjectDashboard

    Private Sub AddInventorybtn_Click(sender As Object, e As EventArgs) Handles AddInventorybtn.Click
        ' The connection string is set again from Form1.DTConText on each click, so the check uses
        ' the current database. An already open connection is closed first because opening an open
        ' SqlConnection throws.
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand()
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Add Inventory'"
        ' Only the user name is a parameter. The voucher name is fixed in the query text, and each
        ' handler uses its own name.
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim rdr = cmd21.ExecuteReader()
        ' newpermission is cleared before reading, so a user with no matching row gets an empty
        ' value. That is not "Block", so the action is allowed.
        newpermission.Text = ""
        If rdr.Read() Then
            newpermission.Text = rdr(0).ToString()
        End If
        con21.Close()
        ' Only the exact text "Block" denies access. Any other PView value, or none at all, falls
        ' through to the project check.
        If newpermission.Text = "Block" Then
            MsgBox("User Permission Denied")
        Else
            ' ProjVcNoTextBox holds the selected project's number. When it is empty, nothing
            ' opens.
            If ProjVcNoTextBox.Text = "" Then
                MsgBox("Please Select A Project")
            Else
                MainTransaction2.MdiParent = MdiMainFrm
                ' The child is sized from the parent. For example, a 1200 by 800 main window gives
                ' a 1125 by 675 transaction form.
                MainTransaction2.Width = MdiMainFrm.Width - 75
                MainTransaction2.Height = MdiMainFrm.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                ' MainTransaction2 is one shared form. This title makes it a job card, while
                ' addinvbtn opens the same form titled "Sales".
                MainTransaction2.TittleHead.Text = "Job Card"
            End If
        End If
    End Sub

    Private Sub DeleteBtn_Click(sender As Object, e As EventArgs) Handles DeleteBtn.Click
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand()
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Delete Project'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim rdr = cmd21.ExecuteReader()
        newpermission.Text = ""
        If rdr.Read() Then
            newpermission.Text = rdr(0).ToString()
        End If
        con21.Close()
        If newpermission.Text = "Block" Then
            MsgBox("User Permission Denied")
        Else
            If ProjVcNoTextBox.Text = "" Then
                MsgBox("Please Select A Project")
            Else
                ' Yes goes on to the transaction check. No and Cancel both leave the project
                ' untouched.
                Dim dr = MsgBox("Do You Want To Delete This Project ?", MsgBoxStyle.YesNoCancel, "Message")
                Select Case dr
                    Case MsgBoxResult.Yes
                        ' Val reads the leading number of each label and gives 0 for empty or
                        ' non-numeric text. So "0.00", "" and "abc" all count as zero, and the
                        ' project is deleted only when all four values come out 0.
                        If Val(inventoryvalue.Text) = 0 And Val(paymentvalue.Text) = 0 And Val(invvalue.Text) = 0 And Val(receiptvalue.Text) = 0 Then
                            ' RemoveCurrent marks the bound row as deleted. Validate and EndEdit
                            ' then commit pending edits so that UpdateAll sends the deletion to
                            ' the database.
                            ProjectHeadBindingSource.RemoveCurrent()
                            Validate()
                            ProjectHeadBindingSource.EndEdit()
                            TableAdapterManager.UpdateAll(DordaFenDBDataSet)
                            MsgBox("Successfully Deleted")
                            ' The form is rebuilt as refreshBtn does: controls are cleared, the
                            ' designer setup runs again, and Load re-runs with e passed for both
                            ' arguments.
                            Controls.Clear()
                            InitializeComponent()
                            ProjectDashboard_Load(e, e)
                        Else
                            MsgBox("Can't Delete. This Project Connected With Transactions.")
                        End If
                    Case MsgBoxResult.Cancel
                    Case MsgBoxResult.No
                End Select
            End If
        End If
    End Sub

    Private Sub PaymentAdd_Click(sender As Object, e As EventArgs) Handles PaymentAdd.Click
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand()
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Add Payment'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim rdr = cmd21.ExecuteReader()
        newpermission.Text = ""
        If rdr.Read() Then
            newpermission.Text = rdr(0).ToString()
        End If
        con21.Close()
        If newpermission.Text = "Block" Then
            MsgBox("User Permission Denied")
        Else
            If ProjVcNoTextBox.Text = "" Then
                MsgBox("Please Select A Project")
            Else
                ' RecPayFrm serves both payments and receipts. Opening it while it is visible
                ' would retitle a voucher already in progress, so the user must close it first.
                If RecPayFrm.Visible = True Then
                    MsgBox("Please Close The Opened Voucher.")
                Else
                    ' The wait cursor shows while the form is being shown, and the default cursor
                    ' is restored afterwards.
                    Cursor = Cursors.WaitCursor
                    RecPayFrm.MdiParent = MdiMainFrm
                    RecPayFrm.Show()
                    RecPayFrm.TittleHead.Text = "Payment"
                    Cursor = Cursors.Default
                End If
            End If
        End If
    End Sub

    Private Sub ProjectHeadDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ProjectHeadDataGridView.CellContentClick
    End Sub

    Private Sub ProjectHeadDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles ProjectHeadDataGridView.CellEnter
        ' With an empty grid there is no row to calculate for, so calcbtn_Click runs only when
        ' rows exist.
        If ProjectHeadDataGridView.RowCount <> 0 Then
            calcbtn_Click(sender, e)
        End If
    End Sub

    Private Sub addinvbtn_Click(sender As Object, e As EventArgs) Handles addinvbtn.Click
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand()
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Add Invoices'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim rdr = cmd21.ExecuteReader()
        newpermission.Text = ""
        If rdr.Read() Then
            newpermission.Text = rdr(0).ToString()
        End If
        con21.Close()
        If newpermission.Text = "Block" Then
            MsgBox("User Permission Denied")
        Else
            If ProjVcNoTextBox.Text = "" Then
                MsgBox("Please Select A Project")
            Else
                MainTransaction2.MdiParent = MdiMainFrm
                MainTransaction2.Width = MdiMainFrm.Width - 75
                MainTransaction2.Height = MdiMainFrm.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                ' This is the same shared MainTransaction2 as AddInventorybtn uses. Only the title
                ' differs, "Sales" here.
                MainTransaction2.TittleHead.Text = "Sales"
            End If
        End If
    End Sub

    Private Sub addreceipt_Click(sender As Object, e As EventArgs) Handles addreceipt.Click
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand()
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Add Receipts'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim rdr = cmd21.ExecuteReader()
        newpermission.Text = ""
        If rdr.Read() Then
            newpermission.Text = rdr(0).ToString()
        End If
        con21.Close()
        If newpermission.Text = "Block" Then
            MsgBox("User Permission Denied")
        Else
            If ProjVcNoTextBox.Text = "" Then
                MsgBox("Please Select A Project")
            Else
                If RecPayFrm.Visible = True Then
                    MsgBox("Please Close The Opened Voucher.")
                Else
                    Cursor = Cursors.WaitCursor
                    RecPayFrm.MdiParent = MdiMainFrm
                    RecPayFrm.Show()
                    ' This is the same shared RecPayFrm as PaymentAdd uses, titled "Receipt" here.
                    RecPayFrm.TittleHead.Text = "Receipt"
                    Cursor = Cursors.Default
                End If
            End If
        End If
    End Sub

End Class
