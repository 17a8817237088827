' Shows the split dine-in orders for a branch as a grid and as a panel of clickable buttons, and
' lets an admin delete the selected order. The split dine-in click loads the branch's "Split Dine"
' orders, filters them to the chosen floor, colours the grid rows and then calls SplitDineinflow.
' SplitDineinflow turns each grid row into a button in FlowLayoutPanel1 that BtnItm_Click handles.
' Changing the floor re-runs the dine-in or split listing according to SelectionTittle.
Imports System.Data.SqlClient
Partial Public Class KOTfrm
    Inherits System.Windows.Forms.Form

    Private Sub SplitDineIn_Click(sender As Object, e As EventArgs) Handles SplitDineIn.Click
        ' With no floor chosen, the binding filter would match only orders whose floor is blank,
        ' so a default floor is filled in.
        If OrderFloorCmb.Text = "" Then
            OrderFloorCmb.Text = "Ground Floor"

        End If
        SelectionTittle.Text = SplitDineIn.Text
        ' The connection string comes from a text box on Form1 and must be set before the fill
        ' runs.
        OrderMgmtTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        OrderMgmtTableAdapter.FillByOrderBranchOrderTypeOrderStatus(Me.DordaFenDBDataSet.OrderMgmt, BranchCombo.Text, "Split Dine", "Serving")
        ' Single quotes are doubled so a floor name such as Men's Hall becomes 'Men''s Hall' and
        ' does not end the filter string early.
        OrderMgmtBindingSource.Filter = "OrderFloor = '" & OrderFloorCmb.Text.Replace("'", "''") & "'"

        OrderMgmtDataGridView.Visible = True
        Panel6.Visible = True

        dineinbtn.BackColor = Color.Teal
        takeawaybtn.BackColor = Color.Teal
        deliverybtn.BackColor = Color.Teal
        PrintBtn.BackColor = Color.Teal
        SplitDineIn.BackColor = Color.Olive

        Panel16.Visible = True
        ' Rows whose status cell is "Serving" are shaded pink and all other rows light grey.
        For m As Integer = 0 To OrderMgmtDataGridView.RowCount - 1
            If OrderMgmtDataGridView.Rows(m).Cells(3).Value = "Serving" Then
                OrderMgmtDataGridView.Rows(m).DefaultCellStyle.BackColor = Color.Pink

            Else
                OrderMgmtDataGridView.Rows(m).DefaultCellStyle.BackColor = Color.LightGray
            End If
        Next
        ' The buttons are built from the grid's rows after filtering, so they match what the grid
        ' shows.
        SplitDineinflow()
    End Sub
    Public Function SplitDineinflow() As String
        ' The loop runs backwards because RemoveAt shifts later controls down one index.
        For m As Integer = FlowLayoutPanel1.Controls.Count - 1 To 0 Step -1
            ' Each control whose text is not equal to this fixed string is removed and disposed.
            If FlowLayoutPanel1.Controls(m).Text <> "5ldkjf sadjflsdaj flkdsaj flkjasd kflj sda jflksdj fsdl jsdlkfjklsd fj" Then
                Dim oldCtl As Control = FlowLayoutPanel1.Controls(m)
                Dim oldFont As Font = oldCtl.Font
                FlowLayoutPanel1.Controls.RemoveAt(m)
                oldCtl.Dispose()
                ' Each button gets its own font at creation, so that font is disposed here. A
                ' control that inherits the panel's font returns that same object, and disposing
                ' it would break the panel.
                If oldFont IsNot FlowLayoutPanel1.Font Then
                    oldFont.Dispose()
                End If
            End If
        Next
        ' Each button's text comes from cell 0, cell 1 and cell 3 of its row, read by position.
        For m As Integer = 0 To OrderMgmtDataGridView.RowCount - 1 'i will use the current row index
            Dim btnx As New Button()

            Dim btn = btnx

            Dim btnOrderArticleName As String = ""
            If IsDBNull(OrderMgmtDataGridView.Rows(m).Cells(0).Value) = False Then
                If OrderMgmtDataGridView.Rows(m).Cells(0).Value IsNot Nothing Then
                    btnOrderArticleName = OrderMgmtDataGridView.Rows(m).Cells(0).Value.ToString
                End If
            End If
            Dim btnArticleRemark As String = ""
            If IsDBNull(OrderMgmtDataGridView.Rows(m).Cells(1).Value) = False Then
                If OrderMgmtDataGridView.Rows(m).Cells(1).Value IsNot Nothing Then
                    btnArticleRemark = OrderMgmtDataGridView.Rows(m).Cells(1).Value.ToString
                End If
            End If

            ' When there is a remark, it appears on a second line in brackets under the article
            ' name.
            If btnArticleRemark.Trim <> "" Then
                btn.Text = btnOrderArticleName + " " + vbNewLine + "(" + btnArticleRemark + ")"
            Else
                btn.Text = btnOrderArticleName
            End If
            ' Name is taken from cell 0, so two rows with the same value give buttons with the
            ' same name.
            btn.Name = btnOrderArticleName
            btn.Size = New Size(125, 85) 'button size
            btn.TextAlign = ContentAlignment.BottomCenter
            btn.ImageAlign = ContentAlignment.TopCenter
            btn.FlatStyle = FlatStyle.Flat
            btn.Font = New Font("Segoe UI", 10, FontStyle.Bold) ' font size of the text
            btn.ForeColor = Color.White
            Dim btnOrderStatus As String = ""
            If IsDBNull(OrderMgmtDataGridView.Rows(m).Cells(3).Value) = False Then
                If OrderMgmtDataGridView.Rows(m).Cells(3).Value IsNot Nothing Then
                    btnOrderStatus = OrderMgmtDataGridView.Rows(m).Cells(3).Value
                End If
            End If

            If btnOrderStatus = "Serving" Then
                btn.BackColor = Color.DarkRed
                btn.Image = Me.SplitDineIn.Image
            Else
                btn.BackColor = Color.DarkGreen
                btn.Image = Me.SplitDineIn.Image
            End If

            FlowLayoutPanel1.Controls.Add(btn) 'adds to the flow layout
            AddHandler btn.Click, AddressOf BtnItm_Click 'assigns a button event handler to the new button

        Next
    End Function

    ''' <summary>
    ''' Only the "Dine In" and "Split Dine" listings are refreshed when the floor changes. Any other
    ''' title leaves the view as it is.
    ''' </summary>
    Private Sub OrderFloorCmb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles OrderFloorCmb.SelectedIndexChanged
        If SelectionTittle.Text = "Dine In" Then
            dineinbtn_Click(sender, e)
        ElseIf SelectionTittle.Text = "Split Dine" Then
            SplitDineIn_Click(sender, e)
        End If

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Deletion depends on the role label text on the main MDI form.
        If MdiMainFrm.UserRollLbl.Text = "Admin" Then
            ' RemoveCurrent marks the selected row as deleted. EndEdit and Update then send that
            ' deletion to the database before the form closes.
            OrderMgmtBindingSource.RemoveCurrent()
            Me.Validate()
            Me.OrderMgmtBindingSource.EndEdit()
            Me.OrderMgmtTableAdapter.Update(Me.DordaFenDBDataSet)
            Me.Close()
        Else
            MsgBox("Admin only")

        End If

    End Sub

End Class
