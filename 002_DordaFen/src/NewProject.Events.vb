' Event handlers for a project-entry form. The MoveLbl mouse handlers let the user drag the form
' by that label, sharing the drag flag and the mousex/mousey offsets. On load, each table adapter
' is pointed at the connection string from Form1 and filled. The voucher settings are filtered to
' the current branch, and the next project number, the amount format and the label captions are
' derived from them. A toolbar button writes edited voucher settings back through the table
' adapter manager.
Namespace Global.DordaFen
Partial Public Class NewProject
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Moves the form only while drag is set, keeping the offset captured at mouse down so the
    ''' grabbed point stays under the cursor.
    ''' </summary>
    Private Sub MoveLbl_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub

    'Mouse Down Event

    'MoveLbl

    Private Sub MoveLbl_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True  'Sets drag to true
        ' Offsets are taken in screen coordinates. With the cursor at X 500 and Left 300, mousex
        ' is 200, so a later cursor X of 650 puts Left at 450.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    'Mouse Up Event

    'MoveLbl

    Private Sub MoveLbl_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        ' Repaints the form once the drag ends.
        Me.Refresh()
    End Sub

    Private Sub NewProject_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each adapter's connection string is set before its Fill, so the data is loaded from the
        ' database named in Form1.
        Me.WIPCategoryHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.WIPCategoryHeadTableAdapter.Fill(Me.DordaFenDBDataSet.WIPCategoryHead)
        Me.ProjectLabelsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ProjectLabelsTBLTableAdapter.Fill(Me.DordaFenDBDataSet.ProjectLabelsTBL)
        Me.ProjectItemHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ProjectItemHeadTableAdapter.Fill(Me.DordaFenDBDataSet.ProjectItemHead)
        Me.VoucherSettingTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.VoucherSettingTBLTableAdapter.Fill(Me.DordaFenDBDataSet.VoucherSettingTBL)
        ' Restricts the settings to the Project voucher of the current branch. Doubling single
        ' quotes keeps a branch name containing an apostrophe a valid filter literal.
        VoucherSettingTBLBindingSource.Filter = "VoucherName = 'Project'and VoucherBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
        ' Val gives 0 for empty or non-numeric text, so the first project number becomes 1.
        ProjectNoTxt.Text = CStr(CDbl(Val(LastINVNoTextBox.Text) + 1))

        ' The format is built from the decimal-places setting. For example, "N2" gives "{0:N2}",
        ' so 1234.5 becomes "1,234.50", and removing the commas below leaves "1234.50".
        Dim fmt As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        ' Sets an empty amount to 0 first, because CDbl fails on an empty string.
        If EstimatedAmtTxt.Text = "" Then
            EstimatedAmtTxt.Text = CStr(0)
        End If
        EstimatedAmtTxt.Text = String.Format(fmt, CDbl(EstimatedAmtTxt.Text))
        EstimatedAmtTxt.Text = EstimatedAmtTxt.Text.Replace(",", String.Empty)

        ' Each label keeps its designer caption unless the matching setting field holds a
        ' non-empty value.
        If PrSerialNumberTextBox.Text <> "" Then
            serialnumberlbl.Text = PrSerialNumberTextBox.Text
        End If
        If PrDescriptionTextBox.Text <> "" Then
            descriptionlbl.Text = PrDescriptionTextBox.Text
        End If
        If PrCustomerNameTextBox.Text <> "" Then
            customernamelbl.Text = PrCustomerNameTextBox.Text
        End If

        If PrCustomerContactTextBox.Text <> "" Then
            customercontactlbl.Text = PrCustomerContactTextBox.Text
        End If
        If PrCustomerAddressTextBox.Text <> "" Then

            cusaddresslbl.Text = PrCustomerAddressTextBox.Text
        End If
        If PrJobLocationTextBox.Text <> "" Then

            joblocationlbl.Text = PrJobLocationTextBox.Text
        End If
        If PrStartDateTextBox.Text <> "" Then

            startdatelbl.Text = PrStartDateTextBox.Text
        End If
        If PrEndDateTextBox.Text <> "" Then

            enddatelbl.Text = PrEndDateTextBox.Text
        End If
        If PrReferanceTextBox.Text <> "" Then

            referancelbl.Text = PrReferanceTextBox.Text
        End If
        If PrSupervisorTextBox.Text <> "" Then

            supervisorlbl.Text = PrSupervisorTextBox.Text

        End If
        If PrAssignedPersonTextBox.Text <> "" Then

            assignedpersonlbl.Text = PrAssignedPersonTextBox.Text
        End If
        If PrEstAmtTextBox.Text <> "" Then

            estemtlbl.Text = PrEstAmtTextBox.Text
        End If
        If PrNotesTextBox.Text <> "" Then
            noteslbl.Text = PrNotesTextBox.Text
        End If

        ' The five custom field labels follow the same rule.
        If PrCustom1TextBox.Text <> "" Then

            Custom1LBL.Text = PrCustom1TextBox.Text
        End If
        If PrCustom2TextBox.Text <> "" Then

            Custom2LBL.Text = PrCustom2TextBox.Text

        End If
        If PrCustom3TextBox.Text <> "" Then

            Custom3LBL.Text = PrCustom3TextBox.Text
        End If
        If PrCustom4TextBox.Text <> "" Then

            Custom4LBL.Text = PrCustom4TextBox.Text
        End If
        If PrCustom5TextBox.Text <> "" Then

            Custom5LBL.Text = PrCustom5TextBox.Text
        End If

    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
    Private Sub NewProject_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Stretches the shape over the whole form on every activation, so it tracks the current
        ' size.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub VoucherSettingTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles VoucherSettingTBLBindingNavigatorSaveItem.Click
        ' Validate commits the focused control's edit and EndEdit pushes pending binding changes
        ' into the dataset before UpdateAll writes them.
        Me.Validate()
        Me.VoucherSettingTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub LastINVNoTextBox_TextChanged(sender As Object, e As EventArgs) Handles LastINVNoTextBox.TextChanged

    End Sub

End Class
End Namespace
