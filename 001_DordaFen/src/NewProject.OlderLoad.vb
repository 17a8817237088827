' Lets the user drag this borderless project form by its MoveLbl label, and loads the data the
' form needs from the database named in Form1's connection text. Mouse-down records the cursor's
' offset inside the form, mouse-move keeps that offset while drag is set, and mouse-up clears it.
' On load, the form fills three tables, picks the project voucher setting for the current branch,
' proposes the next project number, formats the estimated amount and applies any custom caption
' texts. The save item writes all pending dataset changes back through the table adapter manager.
Imports System.Data.SqlClient
Imports System.Math
Partial Public Class NewProject
    Inherits System.Windows.Forms.Form

    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove


        '----Moves Position - no mouse clicking will cause this

        If drag Then
            ' The form is placed so the cursor keeps the offset taken at mouse-down. For example,
            ' if the cursor was at X=500 with Left=300, mousex is 200, and a later cursor X of 650
            ' gives Left=450.
            Top = Windows.Forms.Cursor.Position.Y - mousey
            Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        '----sets drag to True
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Left
        mousey = Windows.Forms.Cursor.Position.Y - Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        '----sets drag to False
        drag = False
        ' Repaints once the drag ends so no traces of the move remain on the form.
        Refresh()
    End Sub

    Private Sub NewProject_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each adapter gets the connection string before its Fill call, so every Fill reads from
        ' the database chosen in Form1.
        ProjectLabelsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ProjectLabelsTBLTableAdapter.Fill(DordaFenDBDataSet.ProjectLabelsTBL)

        ProjectItemHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ProjectItemHeadTableAdapter.Fill(DordaFenDBDataSet.ProjectItemHead)

        VoucherSettingTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        VoucherSettingTBLTableAdapter.Fill(Me.DordaFenDBDataSet.VoucherSettingTBL)
        VoucherSettingTBLBindingSource.Filter = "VoucherName = 'Project'and VoucherBranch ='" & MdiMainFrm.branchlbl.Text & "'"
        ' Val gives 0 for empty or non-numeric text, so an empty last number yields project number
        ' 1, and "12" yields 13.
        ProjectNoTxt.Text = Val(LastINVNoTextBox.Text) + 1
        ' The decimal-places text is used as the format specifier. With a value such as N2, 1234.5
        ' formats as "1,234.50", and the next step strips the comma to leave "1234.50".
        Dim ComDecimalStr As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        ' An empty amount is set to 0 first so that CDbl has a number to convert.
        If EstimatedAmtTxt.Text = "" Then EstimatedAmtTxt.Text = 0
        EstimatedAmtTxt.Text = String.Format(ComDecimalStr, CDbl(EstimatedAmtTxt.Text))
        EstimatedAmtTxt.Text = EstimatedAmtTxt.Text.Replace(",", String.Empty)
        ' Each caption label keeps its designer text unless its matching text box holds text.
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

    Private Sub NewProject_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Stretches the shape from the top-left corner to the full form size each time the form is
        ' activated.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub
    Private Sub VoucherSettingTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles VoucherSettingTBLBindingNavigatorSaveItem.Click
        ' Validate commits pending control edits, and EndEdit pushes the current row edit into the
        ' dataset. UpdateAll only saves changes that have already reached the dataset, so these
        ' two steps must come first.
        Me.Validate()
        Me.VoucherSettingTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
    End Sub

    Private Sub LastINVNoTextBox_TextChanged(sender As Object, e As EventArgs) Handles LastINVNoTextBox.TextChanged

    End Sub
End Class
