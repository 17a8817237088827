Public Class SMSTemplate
    'move a borderless form
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub
    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' Keeps the grab offset, e.g. cursor X 500 with Left 300 gives 200, so cursor 650 moves
        ' Left to 450.
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub
    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub
    Private Sub SMSTemplate_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string must be set before Fill.
        Me.SMSTemplateTBLTableAdapter.Connection.ConnectionString = My.Forms.Form1.DTConText.Text
        Me.SMSTemplateTBLTableAdapter.Fill(Me.DordaFenDBDataSet.SMSTemplateTBL)
    End Sub

    Private Sub SMSTemplate_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub saveclose_Click(sender As Object, e As EventArgs) Handles saveclose.Click
        ' AddNew's row is made current (Mono leaves the position on the old row), so the bound ID
        ' and text boxes (placed beyond the 280-wide form) receive the values typed in TextBox1 and TextBox2.
        Me.SMSTemplateTBLBindingSource.Position = Me.SMSTemplateTBLBindingSource.IndexOf(Me.SMSTemplateTBLBindingSource.AddNew())
        Me.SMSTemplateIDTextBox.Text = TextBox1.Text
        Me.SMSTemplateTextBox.Text = TextBox2.Text
        ' Validate and EndEdit commit the typed text into the new row; without them UpdateAll
        ' finds no pending row to save. Mono's EndEdit does not pull the boxes, so they are written first.
        Me.Validate()
        WriteBoundBoxes(Me, Me.SMSTemplateTBLBindingSource)
        Me.SMSTemplateTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        If My.Forms.SMSSettingFrm.Visible Then
            My.Forms.SMSSettingFrm.SMSTemplateTBLTableAdapter.Connection.ConnectionString = My.Forms.Form1.DTConText.Text
            ' Refill before presetting the text, so the new template ID is in the reloaded list.
            My.Forms.SMSSettingFrm.SMSTemplateTBLTableAdapter.Fill(My.Forms.SMSSettingFrm.DordaFenDBDataSet.SMSTemplateTBL)
            My.Forms.SMSSettingFrm.SMSTempl.Text = TextBox1.Text
            My.Forms.SMSSettingFrm.SMStxt.Text = TextBox2.Text
        End If
        If My.Forms.VoucherOptionsFrm.Visible Then
            My.Forms.VoucherOptionsFrm.SMSTemplateTBLTableAdapter.Connection.ConnectionString = My.Forms.Form1.DTConText.Text
            My.Forms.VoucherOptionsFrm.SMSTemplateTBLTableAdapter.Fill(My.Forms.VoucherOptionsFrm.DordaFenDBDataSet.SMSTemplateTBL)
            My.Forms.VoucherOptionsFrm.SMSTemplateIDComboBox.Text = TextBox1.Text
            My.Forms.VoucherOptionsFrm.SMSTextTextBox1.Text = TextBox2.Text
        End If
        Me.Close()
    End Sub
End Class
