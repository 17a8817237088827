' Lets the user create a new voucher name of a chosen type, then hands it to VoucherDefault for
' further setup. Load points every table adapter at the connection string in Form1.DTConText,
' fills the dataset, and reads the current user's PNew permission into pernewtxt, which
' SaveBtn2_Click checks before it saves. A save adds one VoucherSettingTBL row per branch, one
' UsrPrmiss row per user with every permission set to Allow, and one VoucherNamesTBL row, writing
' each to the database as it goes. The drag fields let the window be moved by pressing and
' dragging MoveLbl.
Partial Class AdditionalVouchers

    Private drag As Boolean
    ''' <summary>
    ''' mousex and mousey hold the cursor's offset from the form's corner at MouseDown, so the form
    ''' keeps its place relative to the cursor instead of jumping its corner under it.
    ''' </summary>
    Private mousex As Integer
    Private mousey As Integer

    Private Sub Button4_Click(sender As Object, e As System.EventArgs) Handles Button4.Click
        Close()
    End Sub

    Private Sub AdditionalVouchers_Activated(sender As Object, e As System.EventArgs) Handles MyBase.Activated
        ' This runs on every activation, so the shape is stretched over the whole form even if the
        ' form's size changed since it was last activated.
        With RectangleShape2
            .Width = Width
            .Height = Height
            .Left = 0
            .Top = 0
        End With
    End Sub

    Private Sub AdditionalVouchers_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Each adapter's connection string is set before its Fill, so every table loads from the
        ' database named in Form1.DTConText.
        VoucherNamesTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        VoucherNamesTBLTableAdapter.Fill(DordaFenDBDataSet.VoucherNamesTBL)
        UserAcc2TableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        UserAcc2TableAdapter.Fill(DordaFenDBDataSet.UserAcc2)
        UsrPrmissTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        UsrPrmissTableAdapter.Fill(DordaFenDBDataSet.UsrPrmiss)
        BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        BranchHeadTblTableAdapter.Fill(DordaFenDBDataSet.BranchHeadTbl)
        VoucherSettingTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        VoucherSettingTBLTableAdapter.Fill(DordaFenDBDataSet.VoucherSettingTBL)
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = System.Data.ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand()
        cmd21.CommandType = System.Data.CommandType.Text
        ' This reads the PNew permission of the logged-in user (MdiMainFrm.UserLBL) for the
        ' Additional Vouchers entry. If no row matches, pernewtxt keeps its previous text, and
        ' only the exact value Block stops a save.
        cmd21.CommandText = "SELECT PNew FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Additional Vouchers'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim sqlDataReader As System.Data.SqlClient.SqlDataReader = cmd21.ExecuteReader()
        If sqlDataReader.Read() Then
            pernewtxt.Text = sqlDataReader(0).ToString()
        End If
        con21.Close()
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' For example, with the cursor at X 500 and the form's Left at 300, 200 is stored. Moving
        ' the cursor to 520 then puts Left at 320, and the grab point stays under the cursor.
        mousex = Cursor.Position.X - Left
        mousey = Cursor.Position.Y - Top
    End Sub

    Private Sub MoveLbl_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Top = Cursor.Position.Y - mousey
            Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Refresh()
    End Sub

    Private Sub SaveBtn2_Click(sender As Object, e As System.EventArgs) Handles SaveBtn2.Click
        ' Strings.Left and Right return an empty string for an empty name, so an empty name passes
        ' this space test and is caught by the next branch instead.
        Dim left1 As String = Strings.Left(VoucherName.Text, 1)
        Dim right1 As String = Strings.Right(VoucherName.Text, 1)
        If left1 = " " Or right1 = " " Then
            ErrorUnwantedSpaces.ShowDialog()
        ElseIf VoucherName.Text = "" Or VoucherTypeCombo.Text = "" Then
            MsgBox("Please Fill Compleatly")
        ElseIf pernewtxt.Text = "Block" Then
            MsgBox("User permission denied.")
        Else
            ' VoucherName_TextChanged strips single quotes, so the name cannot close this filter
            ' literal early. The duplicate test compares the name with VoucherNameTextBox once the
            ' filter has narrowed the settings rows to this name, and the filter stays in place
            ' for the inserts below.
            VoucherSettingTBLBindingSource.Filter = "VoucherName = '" + VoucherName.Text + "'"
            If VoucherNameTextBox.Text = VoucherName.Text Then
                MsgBox("This Voucher Already Exist")
            Else
                ' The loop runs RowCount times. With three branch rows the bound is 4, and
                ' branchNumber takes 1, 2 and 3. Each pass adds a setting row for the branch at
                ' the current BranchHeadTbl position, saves the whole dataset with UpdateAll, then
                ' moves to the next branch.
                Dim branchRowBound As Integer = BranchHeadTblDataGridView.RowCount + 1
                BranchHeadTblBindingSource.MoveFirst()
                Dim branchNumber As Integer = 1
                While branchNumber < Val(branchRowBound)
                    SelectNewRow(VoucherSettingTBLDataGridView, VoucherSettingTBLBindingSource.AddNew())
                    VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = VoucherTypeCombo.Text
                    VoucherSettingTBLDataGridView.CurrentRow.Cells(2).Value = VoucherName.Text
                    VoucherSettingTBLDataGridView.CurrentRow.Cells(3).Value = BranchHeadTblDataGridView.CurrentRow.Cells(0).Value
                    Validate()
                    VoucherSettingTBLBindingSource.EndEdit()
                    TableAdapterManager.UpdateAll(DordaFenDBDataSet)
                    BranchHeadTblBindingSource.MoveNext()
                    branchNumber = branchNumber + 1
                End While
                BranchHeadTblBindingSource.MoveFirst()
                Dim userRowBound As Integer = UserAcc2DataGridView.RowCount + 1
                UserAcc2BindingSource.MoveFirst()
                ' This runs RowCount times, like the branch loop, and gives each user one
                ' permission row for the new voucher, saved at once through UsrPrmissTableAdapter.
                For userNumber As Integer = 1 To Val(userRowBound) - 1
                    SelectNewRow(UsrPrmissDataGridView, UsrPrmissBindingSource.AddNew())
                    UsrPrmissDataGridView.CurrentRow.Cells(0).Value = VoucherName.Text
                    ' Receipt, Payment, Contra, Opening and Journal are grouped as Journal. Every
                    ' other type, JournalAdv included, is grouped as Vouchers.
                    If VoucherTypeCombo.Text = "Receipt" Or VoucherTypeCombo.Text = "Payment" Or VoucherTypeCombo.Text = "Contra" Or VoucherTypeCombo.Text = "Opening" Or VoucherTypeCombo.Text = "Journal" Then
                        UsrPrmissDataGridView.CurrentRow.Cells(1).Value = "Journal"
                    Else
                        UsrPrmissDataGridView.CurrentRow.Cells(1).Value = "Vouchers"
                    End If
                    UsrPrmissDataGridView.CurrentRow.Cells(2).Value = UserAcc2DataGridView.CurrentRow.Cells(0).Value
                    ' Cells 3 to 19 are all set to Allow, so each user starts with every right on
                    ' the new voucher.
                    UsrPrmissDataGridView.CurrentRow.Cells(3).Value = "Allow"
                    UsrPrmissDataGridView.CurrentRow.Cells(4).Value = "Allow"
                    UsrPrmissDataGridView.CurrentRow.Cells(5).Value = "Allow"
                    UsrPrmissDataGridView.CurrentRow.Cells(6).Value = "Allow"
                    UsrPrmissDataGridView.CurrentRow.Cells(7).Value = "Allow"
                    UsrPrmissDataGridView.CurrentRow.Cells(8).Value = "Allow"
                    UsrPrmissDataGridView.CurrentRow.Cells(9).Value = "Allow"
                    UsrPrmissDataGridView.CurrentRow.Cells(10).Value = "Allow"
                    UsrPrmissDataGridView.CurrentRow.Cells(11).Value = "Allow"
                    UsrPrmissDataGridView.CurrentRow.Cells(12).Value = "Allow"
                    UsrPrmissDataGridView.CurrentRow.Cells(13).Value = "Allow"
                    UsrPrmissDataGridView.CurrentRow.Cells(14).Value = "Allow"
                    UsrPrmissDataGridView.CurrentRow.Cells(15).Value = "Allow"
                    UsrPrmissDataGridView.CurrentRow.Cells(16).Value = "Allow"
                    UsrPrmissDataGridView.CurrentRow.Cells(17).Value = "Allow"
                    UsrPrmissDataGridView.CurrentRow.Cells(18).Value = "Allow"
                    UsrPrmissDataGridView.CurrentRow.Cells(19).Value = "Allow"
                    Validate()
                    UsrPrmissBindingSource.EndEdit()
                    UsrPrmissTableAdapter.Update(DordaFenDBDataSet)
                    UserAcc2BindingSource.MoveNext()
                Next
                UserAcc2BindingSource.MoveFirst()
                ' The new VoucherNamesTBL row is made current, so the text boxes set below edit
                ' that row.
                VoucherNamesTBLBindingSource.Position = VoucherNamesTBLBindingSource.IndexOf(VoucherNamesTBLBindingSource.AddNew())
                VoucherNameTextBox1.Text = VoucherName.Text
                VoucherTypeVCTextBox.Text = VoucherTypeCombo.Text
                If VoucherTypeCombo.Text = "Receipt" Or VoucherTypeCombo.Text = "Payment" Or VoucherTypeCombo.Text = "Contra" Or VoucherTypeCombo.Text = "Opening" Or VoucherTypeCombo.Text = "Journal" Then
                    VcTypeTextBox.Text = "Journal"
                Else
                    VcTypeTextBox.Text = "Vouchers"
                End If
                Validate()
                ' WriteBoundBoxes runs before EndEdit, so the values just put in the boxes are in
                ' the row when it is committed and saved.
                WriteBoundBoxes(Me, VoucherNamesTBLBindingSource)
                VoucherNamesTBLBindingSource.EndEdit()
                VoucherNamesTBLTableAdapter.Update(DordaFenDBDataSet)
                VoucherDefault.ActionTypeTXT.Text = "Voucher"
                VoucherDefault.Voucher22.Text = VoucherName.Text
                VoucherDefault.VCtype22.Text = VoucherTypeCombo.Text
                ' Unlike the two lists above, this one includes JournalAdv. A JournalAdv voucher
                ' is therefore stored with type Vouchers, but VoucherDefault receives Journals.
                If VoucherTypeCombo.Text = "Receipt" Or VoucherTypeCombo.Text = "Payment" Or VoucherTypeCombo.Text = "Contra" Or VoucherTypeCombo.Text = "Journal" Or VoucherTypeCombo.Text = "Opening" Or VoucherTypeCombo.Text = "JournalAdv" Then
                    VoucherDefault.VCorJO.Text = "Journals"
                Else
                    VoucherDefault.VCorJO.Text = "Vouchers"
                End If
                ' Close does not end this handler, so VoucherDefault is still shown, modally,
                ' after this form has closed.
                Close()
                VoucherDefault.ShowDialog()
            End If
        End If
    End Sub

    Private Sub VoucherName_TextChanged(sender As Object, e As System.EventArgs) Handles VoucherName.TextChanged
        ' Quotes, apostrophes, !, %, * and backticks are removed as they are typed. The apostrophe
        ' in particular would end the filter literal built in SaveBtn2_Click.
        VoucherName.Text = VoucherName.Text.Replace("""", "")
        VoucherName.Text = VoucherName.Text.Replace("'", "")
        VoucherName.Text = VoucherName.Text.Replace("!", "")
        VoucherName.Text = VoucherName.Text.Replace("%", "")
        VoucherName.Text = VoucherName.Text.Replace("*", "")
        VoucherName.Text = VoucherName.Text.Replace("`", "")
    End Sub

    Private Sub VoucherSettingTBLBindingNavigatorSaveItem_Click(sender As Object, e As System.EventArgs) Handles VoucherSettingTBLBindingNavigatorSaveItem.Click
        ' The edit must be committed to the dataset by Validate and EndEdit before the adapter
        ' manager can write it.
        Validate()
        VoucherSettingTBLBindingSource.EndEdit()
        TableAdapterManager.UpdateAll(DordaFenDBDataSet)
    End Sub

End Class
